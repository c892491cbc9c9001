' Builds the main station list screen and starts playback. On load it stops the splash screen's
' timer, picks a small or large layout from the primary screen height, and fills the touch list
' with nine stations. The order the stations are added in fixes the index each one has. Selecting
' a row starts the media player with the matching playlist, and the button bar opens the about
' form. The title bar closes the splash form, which ends the program because the splash form is
' the one the message loop runs on.
Imports mirabyte.Mobile.TouchControls
Public Class form1

    ''' <summary>
    ''' Runs when the splash timer first shows this form, which is then maximized to fill the
    ''' screen.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Splash's Timer1_Tick shows this form and hides the splash on every tick, so the timer is
        ' stopped here to keep it from firing again. Disposing it frees the timer, and setting the
        ' WithEvents field to Nothing detaches its Tick handler.
        splash.Timer1.Enabled = False
        splash.Timer1.Dispose()
        splash.Timer1 = Nothing
        ' The touch controls library reads its license key through this singleton; it is set
        ' before any of the touch controls are configured below.
        LicenseManager.Instance.LicenseKey = "YOUR-LICENSE-KEY"


        ' A screen at most 320 pixels tall gets the half-size layout: a 40-pixel button bar, a
        ' 50-pixel title bar and rows, and the small icon set (resource names ending in s). Taller
        ' screens, such as one 640 pixels tall, take the Else branch with doubled sizes and icon
        ' names ending in l.
        If Screen.PrimaryScreen.Bounds.Height <= 320 Then
            ButtonBar1.Height = 40
            TouchListBox1.ItemHeight = 50
            TitleBar1.Height = 50
            ' The sizes in these resource names match the bar heights set just above, 40 and 50
            ' pixels.
            ButtonBar1.BackgroundImage = My.Resources.footer_320_40
            TitleBar1.ResourceAssembly = Me.GetType.Assembly
            ' Button images and item icons are embedded resource names looked up in
            ' ResourceAssembly, so they carry the _landeFen namespace prefix.
            TitleBar1.RightButtonImage = "_landeFen.Resources.close_50_h"
            TitleBar1.BackgroundImage = My.Resources.toolbarbgk_320_50
            TitleBar1.RightButtonShow = True
            ButtonBar1.ResourceAssembly = Me.GetType.Assembly
            ButtonBar1.RightButtonImage = "_landeFen.Resources.about_40_h"
            ButtonBar1.RightButtonShow = True
            ' Each station is a separate item added in a fixed order, and its position in Items is
            ' the SelectedIndex that TouchListBox1_SelectedIndexChanged maps to a playlist.
            ' Inserting, removing or reordering an item here means changing that handler and the
            ' Else branch the same way.
            Dim item80Music As New TouchListBox.TouchListItem
            item80Music.Text = "80's Music"
            item80Music.SubText = "Powered by www.stream-radio.example"
            item80Music.ResourceAssembly = Me.GetType.Assembly
            item80Music.ItemIcon = "_landeFen.Resources._80s"
            item80Music.ShowItemIcon = True
            TouchListBox1.Items.Add(item80Music)
            Dim item90Music As New TouchListBox.TouchListItem
            item90Music.Text = "90's Music"
            item90Music.SubText = "Powered by www.stream-radio.example"
            item90Music.ResourceAssembly = Me.GetType.Assembly
            item90Music.ItemIcon = "_landeFen.Resources._90s"
            item90Music.ShowItemIcon = True
            TouchListBox1.Items.Add(item90Music)
            Dim itemCountryMusic As New TouchListBox.TouchListItem
            itemCountryMusic.Text = "Contry Music"
            itemCountryMusic.SubText = "Powered by www.stream-radio.example"
            itemCountryMusic.ResourceAssembly = Me.GetType.Assembly
            itemCountryMusic.ItemIcon = "_landeFen.Resources.countrys"
            itemCountryMusic.ShowItemIcon = True
            TouchListBox1.Items.Add(itemCountryMusic)
            Dim itemRocks As New TouchListBox.TouchListItem
            itemRocks.Text = "Classic Rock"
            itemRocks.SubText = "Powered by www.stream-radio.example"
            itemRocks.ResourceAssembly = Me.GetType.Assembly
            itemRocks.ItemIcon = "_landeFen.Resources.rocks"
            itemRocks.ShowItemIcon = True
            TouchListBox1.Items.Add(itemRocks)
            Dim itemOldies As New TouchListBox.TouchListItem
            itemOldies.Text = "Oldies Music"
            itemOldies.SubText = "Powered by www.stream-radio.example"
            itemOldies.ResourceAssembly = Me.GetType.Assembly
            itemOldies.ItemIcon = "_landeFen.Resources.oldiess"
            itemOldies.ShowItemIcon = True
            TouchListBox1.Items.Add(itemOldies)
            Dim itemMix As New TouchListBox.TouchListItem
            itemMix.Text = "The Mix"
            itemMix.SubText = "Powered by www.stream-radio.example"
            itemMix.ResourceAssembly = Me.GetType.Assembly
            itemMix.ItemIcon = "_landeFen.Resources.the_mixs"
            itemMix.ShowItemIcon = True
            TouchListBox1.Items.Add(itemMix)
            Dim itemJamz As New TouchListBox.TouchListItem
            itemJamz.Text = "Jamz"
            itemJamz.SubText = "Powered by www.stream-radio.example"
            itemJamz.ResourceAssembly = Me.GetType.Assembly
            itemJamz.ItemIcon = "_landeFen.Resources.jamzs"
            itemJamz.ShowItemIcon = True
            TouchListBox1.Items.Add(itemJamz)
            Dim itemSmoothJazz As New TouchListBox.TouchListItem
            itemSmoothJazz.Text = "Smooth Jazz"
            itemSmoothJazz.SubText = "Powered by www.stream-radio.example"
            itemSmoothJazz.ResourceAssembly = Me.GetType.Assembly
            itemSmoothJazz.ItemIcon = "_landeFen.Resources.jazzs"
            itemSmoothJazz.ShowItemIcon = True
            TouchListBox1.Items.Add(itemSmoothJazz)
            Dim itemComedy As New TouchListBox.TouchListItem
            itemComedy.Text = "Comedy"
            itemComedy.SubText = "Powered by www.stream-radio.example"
            itemComedy.ResourceAssembly = Me.GetType.Assembly
            itemComedy.ItemIcon = "_landeFen.Resources.comedys"
            itemComedy.ShowItemIcon = True
            ' Nine items in total, so valid selections are indices 0 to 8.
            TouchListBox1.Items.Add(itemComedy)
        Else
            ' Adds the same items in the same order as the small layout, with doubled heights and
            ' the large icon set, so the index mapping in the selection handler holds for both
            ' branches.
            ButtonBar1.Height = 80
            TouchListBox1.ItemHeight = 100
            TitleBar1.Height = 100
            ButtonBar1.BackgroundImage = My.Resources.footer_480_80
            TitleBar1.ResourceAssembly = Me.GetType.Assembly
            ' The 100 and 80 in the button image names match the title bar and button bar heights
            ' set above.
            TitleBar1.RightButtonImage = "_landeFen.Resources.close_100_h"
            TitleBar1.BackgroundImage = My.Resources.toolbarbgk_480_100
            TitleBar1.RightButtonShow = True
            ButtonBar1.ResourceAssembly = Me.GetType.Assembly
            ButtonBar1.RightButtonImage = "_landeFen.Resources.about_80_h"
            ButtonBar1.RightButtonShow = True
            Dim item80Music As New TouchListBox.TouchListItem
            item80Music.Text = "80's Music"
            item80Music.SubText = "Powered by www.stream-radio.example"
            item80Music.ResourceAssembly = Me.GetType.Assembly
            item80Music.ItemIcon = "_landeFen.Resources._80l"
            item80Music.ShowItemIcon = True
            TouchListBox1.Items.Add(item80Music)
            Dim item90Music As New TouchListBox.TouchListItem
            item90Music.Text = "90's Music"
            item90Music.SubText = "Powered by www.stream-radio.example"
            item90Music.ResourceAssembly = Me.GetType.Assembly
            item90Music.ItemIcon = "_landeFen.Resources._90l"
            item90Music.ShowItemIcon = True
            TouchListBox1.Items.Add(item90Music)
            Dim itemCountryMusic As New TouchListBox.TouchListItem
            itemCountryMusic.Text = "Contry Music"
            itemCountryMusic.SubText = "Powered by www.stream-radio.example"
            itemCountryMusic.ResourceAssembly = Me.GetType.Assembly
            itemCountryMusic.ItemIcon = "_landeFen.Resources.countryl"
            itemCountryMusic.ShowItemIcon = True
            TouchListBox1.Items.Add(itemCountryMusic)
            Dim itemRocks As New TouchListBox.TouchListItem
            itemRocks.Text = "Classic Rock"
            itemRocks.SubText = "Powered by www.stream-radio.example"
            itemRocks.ResourceAssembly = Me.GetType.Assembly
            itemRocks.ItemIcon = "_landeFen.Resources.rockl"
            itemRocks.ShowItemIcon = True
            TouchListBox1.Items.Add(itemRocks)
            Dim itemOldies As New TouchListBox.TouchListItem
            itemOldies.Text = "Oldies Music"
            itemOldies.SubText = "Powered by www.stream-radio.example"
            itemOldies.ResourceAssembly = Me.GetType.Assembly
            itemOldies.ItemIcon = "_landeFen.Resources.oldiesl"
            itemOldies.ShowItemIcon = True
            TouchListBox1.Items.Add(itemOldies)
            Dim itemMix As New TouchListBox.TouchListItem
            itemMix.Text = "The Mix"
            itemMix.SubText = "Powered by www.stream-radio.example"
            itemMix.ResourceAssembly = Me.GetType.Assembly
            itemMix.ItemIcon = "_landeFen.Resources.the_mixl"
            itemMix.ShowItemIcon = True
            TouchListBox1.Items.Add(itemMix)
            Dim itemJamz As New TouchListBox.TouchListItem
            itemJamz.Text = "Jamz"
            itemJamz.SubText = "Powered by www.stream-radio.example"
            itemJamz.ResourceAssembly = Me.GetType.Assembly
            itemJamz.ItemIcon = "_landeFen.Resources.jamzl"
            itemJamz.ShowItemIcon = True
            TouchListBox1.Items.Add(itemJamz)
            Dim itemSmoothJazz As New TouchListBox.TouchListItem
            itemSmoothJazz.Text = "Smooth Jazz"
            itemSmoothJazz.SubText = "Powered by www.stream-radio.example"
            itemSmoothJazz.ResourceAssembly = Me.GetType.Assembly
            itemSmoothJazz.ItemIcon = "_landeFen.Resources.jazzl"
            itemSmoothJazz.ShowItemIcon = True
            TouchListBox1.Items.Add(itemSmoothJazz)
            Dim itemComedy As New TouchListBox.TouchListItem
            itemComedy.Text = "Comedy"
            itemComedy.SubText = "Powered by www.stream-radio.example"
            itemComedy.ResourceAssembly = Me.GetType.Assembly
            itemComedy.ItemIcon = "_landeFen.Resources.comedyl"
            itemComedy.ShowItemIcon = True
            TouchListBox1.Items.Add(itemComedy)
        End If
    End Sub

    ''' <summary>
    ''' Clicking the title bar, whose right button shows a close image, closes the default splash
    ''' instance. That is the same form Application.Run was given in splash.Main, so closing it ends
    ''' the message loop started there.
    ''' </summary>
    Private Sub TitleBar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleBar1.Click
        splash.Close()
        splash.Dispose()
    End Sub

    ''' <summary>
    ''' Each click builds and shows a new maximized about form rather than reusing an earlier one;
    ''' no reference to it is kept here.
    ''' </summary>
    Private Sub ButtonBar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBar1.Click
        Dim frmAbout As New about
        frmAbout.WindowState = FormWindowState.Maximized
        frmAbout.Show()
    End Sub

    ''' <summary>
    ''' Reads SelectedIndex rather than the newSelectedIndex argument. Indices 0 to 8 follow the
    ''' order items were added in Form1_Load, and any other value, such as -1 with no selection,
    ''' starts nothing.
    ''' </summary>
    Private Sub TouchListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal newSelectedIndex As Integer, ByVal oldSelectedIndex As Integer) Handles TouchListBox1.SelectedIndexChanged
        If TouchListBox1.SelectedIndex = 0 Then
            ' Each branch starts the player at \Windows\wmplayer.exe as a separate process,
            ' passing the station's .asx playlist address as its argument. The returned Process is
            ' not kept or waited on.
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/mobile/content/80s.asx")
        ElseIf TouchListBox1.SelectedIndex = 1 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/mobile/content/90s.asx")
        ElseIf TouchListBox1.SelectedIndex = 2 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/country.asx")
        ElseIf TouchListBox1.SelectedIndex = 3 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/classicrock.asx")
        ElseIf TouchListBox1.SelectedIndex = 4 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/oldies.asx")
        ElseIf TouchListBox1.SelectedIndex = 5 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/mix.asx")
        ElseIf TouchListBox1.SelectedIndex = 6 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/jamz.asx")
        ElseIf TouchListBox1.SelectedIndex = 7 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/smoothjazz.asx")
        ElseIf TouchListBox1.SelectedIndex = 8 Then
            System.Diagnostics.Process.Start("\Windows\wmplayer.exe", "http://www.stream-radio.example/tunein/web/comedy.asx")
        End If
    End Sub

End Class
