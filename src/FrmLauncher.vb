''' <summary>
''' Gathers branding and support settings in SetTheme and hands each one to FrmSplash through its
''' setter methods. Images and colours are not hard-coded here; they are read from the controls
''' placed in the designer, so changing those controls in the designer changes the theme.
''' </summary>
Public Class FrmLauncher
    Public Sub SetTheme()
        Dim ApplicationTitle As String = Application.ProductName
        Dim WebSite As String = "http://www.vendor.example"
        Dim SupportEmail As String = "info@vendor.example"
        Dim SupportPhone As String = "5550100200"
        Dim HelpLink As String = "http://help.vendor.example"
        Dim SupportURL As String = "https://wa.me/5550100200"
        Dim LicenseMode As Boolean = True
        Dim DefaultLanguage As String = "English"
        Dim LicenseURL As String = "http://license.vendor.example/api/v1/checkKey.ashx"

        ' These images come from the picture boxes' resources loaded by InitializeComponent, so
        ' that must have run before SetTheme is called.
        Dim BackgroundSplash As Image = PicSplash.Image
        Dim AboutSplash As Image = PicAbout.Image

        ' Each colour is the BackColor of one label in Panel1.
        Dim PrimaryColor As Color = LblPrimaryColor.BackColor
        Dim SecondaryColor As Color = LblSecondaryColor.BackColor
        Dim ThirdColor As Color = LblThirdColor.BackColor

        FrmSplash.SetHandler(True)
        FrmSplash.SetSplashImage(BackgroundSplash)
        FrmSplash.SetAboutImage(AboutSplash)
        FrmSplash.SetApplicationTitle(ApplicationTitle)
        FrmSplash.SetWebsite(WebSite)
        FrmSplash.SetSupportEmail(SupportEmail)
        FrmSplash.SetSupportPhone(SupportPhone)
        FrmSplash.SetHelpLink(HelpLink)
        FrmSplash.SetSupportURL(SupportURL)
        FrmSplash.SetLicenseMode(LicenseMode)
        FrmSplash.SetPrimaryColor(PrimaryColor)
        FrmSplash.SetSecondaryColor(SecondaryColor)
        FrmSplash.SetThirdColor(ThirdColor)
        ' Command() returns the program's start-up arguments as one string, without the program
        ' path.
        FrmSplash.SetCommandArgument(Microsoft.VisualBasic.Command())

        FrmSplash.SetLicenseURL(LicenseURL)

        FrmSplash.SetDefaultLanguage(DefaultLanguage)
    End Sub

    Private Sub FrmLauncher_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
