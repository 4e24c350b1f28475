' Holds a shared OpenAIAPI client and GTPModel setting, both Nothing until assigned.
Imports OpenAI_API

Module GPTModule
    Public CurrentGPTSetting As GTPModel
    Public GPTAPI As OpenAIAPI
End Module
