''' <summary>
''' Nests a received command: a root holding the command, its text body, and an id with fromMe and
''' remote.
''' </summary>
Public Class RootReceivedObj
    Public Property command As ReceivedCommand

End Class

Public Class ReceivedCommand
    Public Property id As ReceivedId
    Public Property body As String
End Class

Public Class ReceivedId
    Public Property fromMe As Boolean
    Public Property remote As String
End Class
