''' <summary>frmExtras, the other version's extras screen.</summary>
Public Class ExtrasTests
    Inherits ProgramTest

    <Fact>
    Sub ItsPicturesOpenTheirScreensAndLinks()
        Dim extras As frmExtras = Shown(Of frmExtras)()
        Tap(extras.help)
        ' OpenForm gives the last open frmHelp, so this is the form that the help tap just opened,
        ' or Nothing if the tap opened none.
        Dim help As frmHelp = OpenForm(Of frmHelp)()
        Assert.Contains("http://www.downloads.example/windowsmobile/gsplayer_ppc.cab", help.lblHelp.Text)
        Tap(help.back)
        ' Close on a form shown without ShowDialog also disposes it, so IsDisposed proves that the
        ' back picture closed the help screen.
        Assert.True(help.IsDisposed)
        Tap(extras.about)
        Assert.True(OpenForm(Of about)().Visible)
        Assert.Equal("iexplore.exe http://www.landefen.com", NextLaunch(Sub() Tap(extras.NSSSite)))
        Using answers As New DialogAnswerer(DialogResult.OK)
            Tap(extras.WhatsNew)
            ' Texts gets one entry per modal form, so this single string means exactly one message
            ' box opened, its four lines joined by vbCrLf.
            Assert.Equal({"What's New?" & vbCrLf & "Facebook Channel" & vbCrLf & "Blog Channel" & vbCrLf & "Framework Update"}, answers.Texts)
        End Using
        Tap(extras.back)
        Assert.True(extras.IsDisposed)
    End Sub

    <Fact>
    Sub ShareComposesATextToTheChosenContactOrIsCancelled()
        Dim extras As frmExtras = Shown(Of frmExtras)()
        ' Cancel answers both modal forms in turn: the contact chooser, recorded by its title,
        ' then the message box that follows it.
        Using cancel As New DialogAnswerer(DialogResult.Cancel)
            Tap(extras.share)
            Assert.Equal({"Choose Contact", "Action cancelled by user."}, cancel.Texts)
        End Using
        Assert.DoesNotContain(Application.OpenForms.OfType(Of Form)(), Function(form) form.Text = "New Text Message")
        ' The answer picks the second line of the chooser stub's contacts.txt, so the expected
        ' number 555-0102 comes from that file.
        Using choose As New DialogAnswerer(Sub(dialog)
                                               dialog.Controls.OfType(Of ListBox)().Single().SelectedIndex = 1
                                               dialog.DialogResult = DialogResult.OK
                                           End Sub)
            Tap(extras.share)
        End Using
        ' Single throws unless exactly one compose window is open.
        Dim compose As Form = Application.OpenForms.OfType(Of Form)().Single(Function(form) form.Text = "New Text Message")
        Assert.Equal("555-0102", compose.Controls("Recipient").Text)
        Assert.Equal("I found this cool mobile app called landeFen Mobile. Get your own at http://www.dorvotec.com or http://www.landefen.com.", compose.Controls("Body").Text)
    End Sub

    <Fact>
    Sub UpdateOffersANewerVersionOrSaysItIsTheLatest()
        Dim extras As frmExtras = Shown(Of frmExtras)()
        ' No answers every question. The first tap talks to the default service, which knows no
        ' newer version, and gives one message. After the switch to port 8732, the second tap gets
        ' the offer, and declining it gives the third message.
        Using answers As New DialogAnswerer(DialogResult.No)
            Tap(extras.update)
            UseVersionService(NewerVersionService)
            Tap(extras.update)
            Assert.Equal({"You have the latest version of landeFen Mobile!",
                          "New update available, would you like to download it now?",
                          "You can download this update at anytime by clicking the update button again."}, answers.Texts)
        End Using
    End Sub
End Class
