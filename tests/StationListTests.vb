''' <summary>form1, the station list, and the about screen that its button bar opens.</summary>
Public Class StationListTests
    Inherits ProgramTest

    ''' <summary>
    ''' Screens at most 320 pixels high count as small. There the tests expect the "s" icons,
    ''' 50-pixel rows and a 40-pixel button bar; on other screens they expect "l", 100 and 80.
    ''' </summary>
    Private Shared ReadOnly SmallScreen As Boolean = Screen.PrimaryScreen.Bounds.Height <= 320

    ''' <summary>Shows form1 filling the screen, as it is maximized on the phone.</summary>
    Private Shared Function ShowStationList() As form1
        Dim list As form1 = Shown(Of form1)()
        list.Bounds = Screen.PrimaryScreen.Bounds
        Return list
    End Function

    <Fact>
    Sub ListsTheNineStationsWithTheIconSetForTheScreen()
        Dim list As form1 = ShowStationList()
        Dim suffix As String = If(SmallScreen, "s", "l")
        Dim items As List(Of mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem) = list.TouchListBox1.Items
        Assert.Equal(".977 Music", list.TitleBar1.Text)
        Assert.Equal(If(SmallScreen, 50, 100), list.TouchListBox1.ItemHeight)
        Assert.Equal(If(SmallScreen, 40, 80), list.ButtonBar1.Height)
        Assert.Equal({"80's Music", "90's Music", "Contry Music", "Classic Rock", "Oldies Music", "The Mix", "Jamz", "Smooth Jazz", "Comedy"}, items.Select(Function(item) item.Text))
        Assert.All(items, Sub(item) Assert.Equal("Powered by www.stream-radio.example", item.SubText))
        Dim icons As IEnumerable(Of String) = {"_80", "_90", "country", "rock", "oldies", "the_mix", "jamz", "jazz", "comedy"}.Select(Function(name) name & suffix)
        ' ItemIcon holds full resource names such as "_landeFen.Resources.rocks".
        ' ResourceImages.Find splits such a name at its last dot into a base name and a resource.
        Assert.Equal(icons.Select(Function(name) "_landeFen.Resources." & name), items.Select(Function(item) item.ItemIcon))
        Dim resources As New Resources.ResourceManager("_landeFen.Resources", GetType(form1).Assembly)
        Assert.All(icons, Sub(name) Assert.IsAssignableFrom(Of Drawing.Image)(resources.GetObject(name)))
    End Sub

    <Fact>
    Sub TappingARowPlaysItsStationAndNoSelectionPlaysNothing()
        Dim list As form1 = ShowStationList()
        Dim rows As mirabyte.Mobile.TouchControls.TouchListBox = list.TouchListBox1
        ' The tap lands mid-row with no drag. With 100-pixel rows, y is 350 and the stub computes
        ' (350 + 0) \ 100 = 3, the fourth row, Classic Rock.
        Dim launch As String = NextLaunch(Sub() Tap(rows, 10, 3 * rows.ItemHeight + rows.ItemHeight \ 2))
        Assert.Equal("wmplayer.exe http://www.stream-radio.example/tunein/web/classicrock.asx", launch)
        Dim before As Integer = Launches().Count
        ' Moving the selection from 3 to -1 raises SelectedIndexChanged. Pumping for two seconds
        ' with a condition that never holds must then leave the log unchanged.
        rows.SelectedIndex = -1
        PumpUntil(Function() False, 2)
        Assert.Equal(before, Launches().Count)
    End Sub

    <Fact>
    Sub DraggingScrollsTheListAndATapSelectsTheRowUnderIt()
        Dim rows As mirabyte.Mobile.TouchControls.TouchListBox = ShowStationList().TouchListBox1
        Dim selected As New List(Of Integer)
        AddHandler rows.SelectedIndexChanged, Sub(sender, newIndex, oldIndex) selected.Add(newIndex)
        ' A drag of one row exceeds MoveThreshold, so moved is set and the mouse-up selects
        ' nothing, but scrollOffset grows by up to one row.
        Tap(rows, 10, 2 * rows.ItemHeight, toY:=rows.ItemHeight)
        Assert.Empty(selected)
        ' A move of exactly MoveThreshold fails the stub's greater-than test, so this counts as a
        ' tap. Its mouse-down resets moved but keeps the scroll. With 100-pixel rows scrolled by
        ' 100 and a small threshold, (5 + threshold + 100) \ 100 = 1, so the expected 1 relies on
        ' the first drag having scrolled.
        Tap(rows, 10, 5, toY:=5 + rows.MoveThreshold)
        Assert.Equal({1}, selected)
    End Sub

    <Fact>
    Sub ButtonBarOpensANewAboutScreenThatItsTitleBarCloses()
        Dim list As form1 = ShowStationList()
        Tap(list.ButtonBar1)
        Dim first As about = OpenForm(Of about)()
        Tap(list.ButtonBar1)
        Dim second As about = OpenForm(Of about)()
        ' Each tap of the button bar must open a new about form rather than bring back the earlier
        ' one.
        Assert.NotSame(first, second)
        Assert.StartsWith("The landeFen logo, and all music channels", second.lblinfo.Text)
        Assert.Equal("This application has been developed by devstudio.example as freeware.", second.lblNC.Text)
        Assert.Equal(If(SmallScreen, 40, 80), second.ButtonBar1.Height)
        Tap(second.TitleBar1)
        Assert.True(second.IsDisposed)
        ' Closing the second about screen through its title bar disposes only that form.
        Assert.False(first.IsDisposed)
    End Sub

    <Fact>
    Sub AboutLogoOpensTheWebSite()
        Dim screen As about = Shown(Of about)()
        ' Tapping the about screen's logo must start iexplore.exe with the site's address.
        Assert.Equal("iexplore.exe http://www.landefen.example", NextLaunch(Sub() Tap(screen.PictureBox1)))
    End Sub
End Class
