<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.TouchListBox1 = New mirabyte.Mobile.TouchControls.TouchListBox()
        Me.ButtonBar1 = New mirabyte.Mobile.TouchControls.ButtonBar()
        Me.TitleBar1 = New mirabyte.Mobile.TouchControls.TitleBar()
        Me.SuspendLayout()
        '
        'TouchListBox1
        '
        Me.TouchListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TouchListBox1.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Normal
        Me.TouchListBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TouchListBox1.HorizontalAlignment = System.Drawing.StringAlignment.Near
        Me.TouchListBox1.ItemBackgroundColor = System.Drawing.Color.White
        Me.TouchListBox1.ItemBackgroundColor2 = System.Drawing.Color.White
        Me.TouchListBox1.ItemBackgroundColorSelected = System.Drawing.Color.White
        Me.TouchListBox1.ItemBackgroundImage = Nothing
        Me.TouchListBox1.ItemBackgroundImage2 = Nothing
        Me.TouchListBox1.ItemBackgroundImageSelected = Nothing
        Me.TouchListBox1.ItemHeight = 100
        Me.TouchListBox1.LicenseKey = ""
        Me.TouchListBox1.Location = New System.Drawing.Point(0, 50)
        Me.TouchListBox1.MoveThreshold = 5
        Me.TouchListBox1.Name = "TouchListBox1"
        Me.TouchListBox1.SelectedIndex = -1
        Me.TouchListBox1.ShowCategoryIcons = False
        Me.TouchListBox1.ShowIcons = True
        Me.TouchListBox1.ShowSubText = True
        Me.TouchListBox1.Size = New System.Drawing.Size(240, 220)
        Me.TouchListBox1.SpaceBetweenCategoryIconAndText = 0
        Me.TouchListBox1.SpaceBetweenIconAndText = 5
        Me.TouchListBox1.SpaceLeft = 0
        Me.TouchListBox1.SpaceRight = 0
        Me.TouchListBox1.SubTextColor = System.Drawing.Color.Gray
        Me.TouchListBox1.SubTextColorSelected = System.Drawing.Color.Gray
        Me.TouchListBox1.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox1.TabIndex = 3
        Me.TouchListBox1.Text = "TouchListBox1"
        Me.TouchListBox1.TextColor = System.Drawing.Color.Black
        Me.TouchListBox1.TextColorSelected = System.Drawing.Color.Red
        Me.TouchListBox1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonBar1
        '
        Me.ButtonBar1.BackColor = System.Drawing.Color.White
        Me.ButtonBar1.BackgroundImage = CType(resources.GetObject("ButtonBar1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonBar1.HorizontalAlignment = mirabyte.Mobile.TouchControls.ButtonBar.ButtonAlignment.Center
        Me.ButtonBar1.LeftButtonImage = ""
        Me.ButtonBar1.LeftButtonImageDown = ""
        Me.ButtonBar1.LeftButtonShow = True
        Me.ButtonBar1.LicenseKey = ""
        Me.ButtonBar1.Location = New System.Drawing.Point(0, 270)
        Me.ButtonBar1.Name = "ButtonBar1"
        Me.ButtonBar1.RightButtonImage = ""
        Me.ButtonBar1.RightButtonImageDown = ""
        Me.ButtonBar1.RightButtonShow = True
        Me.ButtonBar1.Size = New System.Drawing.Size(240, 50)
        Me.ButtonBar1.SpaceLeft = 0
        Me.ButtonBar1.SpaceRight = 0
        Me.ButtonBar1.TabIndex = 2
        '
        'TitleBar1
        '
        Me.TitleBar1.BackgroundImage = CType(resources.GetObject("TitleBar1.BackgroundImage"), System.Drawing.Image)
        Me.TitleBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleBar1.ForeColor = System.Drawing.Color.White
        Me.TitleBar1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.TitleBar1.LeftButtonImage = ""
        Me.TitleBar1.LeftButtonImageDown = ""
        Me.TitleBar1.LeftButtonShow = False
        Me.TitleBar1.LeftButtonTextSpacing = 0
        Me.TitleBar1.LicenseKey = ""
        Me.TitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.TitleBar1.Name = "TitleBar1"
        Me.TitleBar1.RightButtonImage = ""
        Me.TitleBar1.RightButtonImageDown = ""
        Me.TitleBar1.RightButtonShow = True
        Me.TitleBar1.RightButtonTextSpacing = 0
        Me.TitleBar1.Size = New System.Drawing.Size(240, 50)
        Me.TitleBar1.SpaceLeft = 0
        Me.TitleBar1.SpaceRight = 0
        Me.TitleBar1.TabIndex = 1
        Me.TitleBar1.Text = ".977 Music"
        Me.TitleBar1.TitleText = ""
        Me.TitleBar1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.TouchListBox1)
        Me.Controls.Add(Me.ButtonBar1)
        Me.Controls.Add(Me.TitleBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "form1"
        Me.Text = "landeFen.com"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitleBar1 As mirabyte.Mobile.TouchControls.TitleBar
    Friend WithEvents ButtonBar1 As mirabyte.Mobile.TouchControls.ButtonBar
    Friend WithEvents TouchListBox1 As mirabyte.Mobile.TouchControls.TouchListBox

End Class
