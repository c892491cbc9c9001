''' <summary>
''' Shows an about screen: on load it maximizes the window, sizes the title and button bars to one
''' of two layouts chosen by screen height, and fills the credit labels; tapping the title bar
''' closes the form, and tapping the picture opens a web page.
''' </summary>
Public Class about

    Private Sub about_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        mirabyte.Mobile.TouchControls.LicenseManager.Instance.LicenseKey = "YOUR-TOUCHCONTROLS-LICENSE-KEY"
        Me.TitleBar1.ResourceAssembly = Me.GetType.Assembly
        ' Screens at most 320 pixels tall get 40 and 50 pixel bars; taller ones, such as 480, get
        ' 80 and 100, matching each background image's size.
        If Screen.PrimaryScreen.Bounds.Height <= 320 Then
            Me.ButtonBar1.Height = 40
            Me.TitleBar1.Height = 50
            Me.ButtonBar1.BackgroundImage = My.Resources.footer_320_40
            Me.TitleBar1.ResourceAssembly = Me.GetType.Assembly
            ' The image is named by a resource path, resolved in the assembly set just above.
            Me.TitleBar1.RightButtonImage = "_landeFen.Resources.back_50_h"
            Me.TitleBar1.BackgroundImage = My.Resources.toolbarbgk_320_50
            Me.TitleBar1.RightButtonShow = True
            Me.ButtonBar1.ResourceAssembly = Me.GetType.Assembly
            Me.ButtonBar1.RightButtonShow = False
        Else
            Me.ButtonBar1.Height = 80
            Me.TitleBar1.Height = 100
            Me.ButtonBar1.BackgroundImage = My.Resources.footer_480_80
            Me.TitleBar1.ResourceAssembly = Me.GetType.Assembly
            Me.TitleBar1.RightButtonImage = "_landeFen.Resources.back_100_h"
            Me.TitleBar1.BackgroundImage = My.Resources.toolbarbgk_480_100
            Me.TitleBar1.RightButtonShow = True
            Me.ButtonBar1.ResourceAssembly = Me.GetType.Assembly
            Me.ButtonBar1.RightButtonShow = False
        End If
        lblinfo.Text = "The landeFen logo, and all music channels in this application are property of Harbor Sound,Inc. Click the landeFen logo to visit the landeFen website."
        lblNC.Text = "This application has been developed by devstudio.example as freeware."
    End Sub

    Private Sub TitleBar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleBar1.Click
        Me.Close()
        ' After Dispose, this instance cannot be shown again.
        Me.Dispose()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Starts the device browser from a fixed path, passing the site address.
        System.Diagnostics.Process.Start("\Windows\iexplore.exe", "http://www.landefen.example")
    End Sub
End Class
