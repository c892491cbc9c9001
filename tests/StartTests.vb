''' <summary>The program as splash.Main runs it: splash, then the station list, until it is closed.</summary>
Public Class StartTests
    Inherits ProgramTest

    ''' <summary>Runs splash.Main; once the station list shows, hands it to the action.</summary>
    Private Shared Sub RunProgram(ByVal whenListShows As Action(Of form1))
        ' Tick implies a Windows Forms timer, so the handler runs on the message loop that
        ' splash.Main pumps, polling every 100 ms.
        Dim watcher As New Timer With {.Interval = 100, .Enabled = True}
        Dim started As DateTime = DateTime.Now
        AddHandler watcher.Tick,
            Sub()
                Dim list As form1 = OpenForm(Of form1)()
                ' Once 15 seconds have passed, each tick closes the splash default instance. The
                ' callback may then never run, and the caller's asserts fail.
                If DateTime.Now > started.AddSeconds(15) Then Global._landeFen.My.MyProject.Forms.splash.Close()
                If list Is Nothing OrElse Not list.Visible Then Return
                ' The timer is stopped before the action runs, so the action runs at most once
                ' even if it pumps messages itself.
                watcher.Stop()
                whenListShows(list)
            End Sub
        splash.Main()
        watcher.Dispose()
    End Sub

    <Fact>
    Sub SplashShowsTheStationListWhenItsTimerTicks()
        Dim shownAfter As Double, splashHidden As Boolean, timerStopped As Boolean
        Dim started As DateTime = DateTime.Now
        RunProgram(Sub(list)
                       shownAfter = (DateTime.Now - started).TotalSeconds
                       splashHidden = Not Global._landeFen.My.MyProject.Forms.splash.Visible
                       timerStopped = Global._landeFen.My.MyProject.Forms.splash.Timer1 Is Nothing
                       Global._landeFen.My.MyProject.Forms.splash.Close()
                   End Sub)
        ' Time is measured from the test's start, so the list must appear no sooner than about
        ' three seconds and within ten.
        Assert.InRange(shownAfter, 2.9, 10)
        Assert.True(splashHidden)
        Assert.True(timerStopped)
    End Sub

    <Fact>
    Sub TitleBarEndsTheProgram()
        Dim shown As form1 = Nothing
        Dim mainForm As splash = Global._landeFen.My.MyProject.Forms.splash
        RunProgram(Sub(list)
                       shown = list
                       Tap(list.TitleBar1)
                   End Sub)
        Assert.NotNull(shown)
        Assert.True(mainForm.IsDisposed)
    End Sub
End Class
