''' <summary>
''' The program's splash window. FrmLauncher.SetTheme hands it the theme and support settings
''' through the setter methods; on Load it shows them and, in licence mode, checks the start-up
''' argument as the licence key with the licence server.
''' </summary>
Public Class FrmSplash
    Private Handler As Boolean
    Private SplashImage As Image
    Private AboutImage As Image
    Private ApplicationTitle As String
    Private WebSite As String
    Private SupportEmail As String
    Private SupportPhone As String
    Private HelpLink As String
    Private SupportURL As String
    Private LicenseMode As Boolean
    Private PrimaryColor As Color
    Private SecondaryColor As Color
    Private ThirdColor As Color
    Private CommandArgument As String
    Private LicenseURL As String
    Private DefaultLanguage As String

    Public Sub SetHandler(Value As Boolean)
        Handler = Value
    End Sub

    Public Sub SetSplashImage(Value As Image)
        SplashImage = Value
    End Sub

    Public Sub SetAboutImage(Value As Image)
        AboutImage = Value
    End Sub

    Public Sub SetApplicationTitle(Value As String)
        ApplicationTitle = Value
    End Sub

    Public Sub SetWebsite(Value As String)
        WebSite = Value
    End Sub

    Public Sub SetSupportEmail(Value As String)
        SupportEmail = Value
    End Sub

    Public Sub SetSupportPhone(Value As String)
        SupportPhone = Value
    End Sub

    Public Sub SetHelpLink(Value As String)
        HelpLink = Value
    End Sub

    Public Sub SetSupportURL(Value As String)
        SupportURL = Value
    End Sub

    Public Sub SetLicenseMode(Value As Boolean)
        LicenseMode = Value
    End Sub

    Public Sub SetPrimaryColor(Value As Color)
        PrimaryColor = Value
    End Sub

    Public Sub SetSecondaryColor(Value As Color)
        SecondaryColor = Value
    End Sub

    Public Sub SetThirdColor(Value As Color)
        ThirdColor = Value
    End Sub

    Public Sub SetCommandArgument(Value As String)
        CommandArgument = Value
    End Sub

    Public Sub SetLicenseURL(Value As String)
        LicenseURL = Value
    End Sub

    Public Sub SetDefaultLanguage(Value As String)
        DefaultLanguage = Value
    End Sub

    Private Sub FrmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackgroundImage = SplashImage
        ClientSize = SplashImage.Size
        Text = ApplicationTitle
        LblTitle.Text = ApplicationTitle
        BackColor = PrimaryColor
        LblTitle.BackColor = SecondaryColor
        LblStatus.BackColor = ThirdColor
        If LicenseMode AndAlso Not LicenseConfirmed() Then
            LblStatus.Text = "License not confirmed. Please contact support:" & vbCrLf & SupportEmail & vbCrLf &
                SupportPhone & vbCrLf & SupportURL
        End If
    End Sub

    ' The licence holds only when the server answers true to the start-up argument as key;
    ' any other answer, an error or no answer within the timeout is a refusal.
    Private Function LicenseConfirmed() As Boolean
        Try
            Dim Request As Net.WebRequest = Net.WebRequest.Create(LicenseURL & "?key=" & Uri.EscapeDataString(CommandArgument))
            Request.Timeout = 15000
            Using Response As Net.WebResponse = Request.GetResponse(), Reader As New IO.StreamReader(Response.GetResponseStream())
                Return Reader.ReadToEnd().Trim() = "true"
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
