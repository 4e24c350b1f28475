''' <summary>
''' Runs the start as the program joins it: FrmLauncher.SetTheme on the launcher's default instance,
''' then the FrmSplash default instance shown. The licence URL is pointed at a port of this machine
''' where nothing listens, so no test asks the vendor's host.
''' </summary>
Public Class FrmSplashTests
    Private Const LocalLicenseURL As String = "http://127.0.0.1:9/checkKey"

    <Fact>
    Public Sub StartShowsThemeAndRefusesLicense()
        Dim Forms = Global.BotMaster.My.MyProject.Forms
        Forms.FrmLauncher.SetTheme()
        Forms.FrmSplash.SetLicenseURL(LocalLicenseURL)
        Using Splash = Forms.FrmSplash
            Splash.Show()
            Assert.Same(Forms.FrmLauncher.PicSplash.Image, Splash.BackgroundImage)
            Assert.Equal("BotMaster", Splash.Text)
            Assert.Equal(Forms.FrmLauncher.LblSecondaryColor.BackColor, Splash.LblTitle.BackColor)
            Assert.Contains("not confirmed", Splash.LblStatus.Text)
            Assert.Contains("info@vendor.example", Splash.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LicenseModeOffShowsNoRefusal()
        Dim Forms = Global.BotMaster.My.MyProject.Forms
        Forms.FrmLauncher.SetTheme()
        Forms.FrmSplash.SetLicenseURL(LocalLicenseURL)
        Forms.FrmSplash.SetLicenseMode(False)
        Using Splash = Forms.FrmSplash
            Splash.Show()
            Assert.Equal("", Splash.LblStatus.Text)
        End Using
    End Sub
End Class
