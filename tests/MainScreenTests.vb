''' <summary>frmMain, the other version's main screen: its Load checks, its stations and its Extras.</summary>
Public Class MainScreenTests
    Inherits ProgramTest

    <Fact>
    Sub LoadChecksThePlayerAndTheVersion()
        ' Two loads share one answerer. The first, against the newer service, gives the update
        ' offer and its decline message. The second runs with a changed InstallDir and the proxy
        ' on port 1, and gives the GSPlayer question, its decline message and then the connection
        ' error.
        Using answers As New DialogAnswerer(DialogResult.No)
            UseVersionService(NewerVersionService)
            Shown(Of frmMain)()
            SetInstallDir("")
            UseVersionService(1)
            Shown(Of frmMain)()
            Assert.Equal({"There is new update available, would you like to download it now?",
                          "You can download this update at anytime by selecting the extras option.",
                          "GSPlayer is required and was not found. Would you like to download it now?",
                          "landeFen Mobile will not work until the GSPlayer is installed. Please check the Help Screen located on the extras menu.",
                          "Error connecting to server."}, answers.Texts)
        End Using
    End Sub

    <Fact>
    Sub StationStartsGSPlayerFromItsInstallFolder()
        Using answers As New DialogAnswerer(DialogResult.OK)
            Dim main As frmMain = Shown(Of frmMain)()
            Assert.Equal("GSPlayer2.exe http://icecast3.landefen.com/classicrock", NextLaunch(Sub() Tap(main.rock)))
            Assert.Empty(answers.Texts)
        End Using
    End Sub

    <Fact>
    Sub StationWithoutGSPlayerSaysItWasNotFound()
        ' The test expects no GSPlayer2.exe in the temporary folder, so tapping a station must
        ' give exactly one not-found message.
        SetInstallDir(Path.GetTempPath())
        Using answers As New DialogAnswerer(DialogResult.OK)
            Dim main As frmMain = Shown(Of frmMain)()
            Tap(main.jazz)
            Assert.Equal({"The GSPlayer was not found on this device. Please check the help area for more information."}, answers.Texts)
        End Using
    End Sub

    <Fact>
    Sub ExtrasOpensTheExtrasScreen()
        Dim main As frmMain = Shown(Of frmMain)()
        Tap(main.extra)
        Assert.True(OpenForm(Of frmExtras)().Visible)
    End Sub
End Class
