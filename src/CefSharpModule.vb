''' <summary>
''' Module-level String fields shared program-wide; each stays Nothing until assigned.
''' </summary>
Module CefSharpModule
    Public NumberCheckedList As String
    Public SentMessageslist As String
    Public ReceivedMessages As String
    Public allReceivedMessage As String
    Public GroupsParticipant As String
End Module
