<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TitleBar1 As mirabyte.Mobile.TouchControls.TitleBar
    Friend WithEvents ButtonBar1 As mirabyte.Mobile.TouchControls.ButtonBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents lblNC As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(about))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.lblinfo = New System.Windows.Forms.Label
        Me.lblNC = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ButtonBar1 = New mirabyte.Mobile.TouchControls.ButtonBar
        Me.TitleBar1 = New mirabyte.Mobile.TouchControls.TitleBar
        Me.SuspendLayout()
        '
        'lblinfo
        '
        Me.lblinfo.BackColor = System.Drawing.Color.White
        Me.lblinfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblinfo.ForeColor = System.Drawing.Color.Black
        Me.lblinfo.Location = New System.Drawing.Point(0, 150)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(240, 73)
        '
        'lblNC
        '
        Me.lblNC.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNC.Location = New System.Drawing.Point(0, 223)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(240, 40)
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ButtonBar1
        '
        Me.ButtonBar1.BackgroundImage = CType(resources.GetObject("ButtonBar1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonBar1.HorizontalAlignment = mirabyte.Mobile.TouchControls.ButtonBar.ButtonAlignment.Center
        Me.ButtonBar1.LeftButtonImage = ""
        Me.ButtonBar1.LeftButtonImageDown = ""
        Me.ButtonBar1.LeftButtonShow = False
        Me.ButtonBar1.LicenseKey = ""
        Me.ButtonBar1.Location = New System.Drawing.Point(0, 270)
        Me.ButtonBar1.Name = "ButtonBar1"
        Me.ButtonBar1.RightButtonImage = ""
        Me.ButtonBar1.RightButtonImageDown = ""
        Me.ButtonBar1.RightButtonShow = False
        Me.ButtonBar1.Size = New System.Drawing.Size(240, 50)
        Me.ButtonBar1.SpaceLeft = 0
        Me.ButtonBar1.SpaceRight = 0
        Me.ButtonBar1.TabIndex = 1
        Me.ButtonBar1.Text = "ButtonBar1"
        '
        'TitleBar1
        '
        Me.TitleBar1.BackColor = System.Drawing.Color.White
        Me.TitleBar1.BackgroundImage = CType(resources.GetObject("TitleBar1.BackgroundImage"), System.Drawing.Image)
        Me.TitleBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleBar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TitleBar1.ForeColor = System.Drawing.Color.White
        Me.TitleBar1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.TitleBar1.LeftButtonImage = ""
        Me.TitleBar1.LeftButtonImageDown = ""
        Me.TitleBar1.LeftButtonShow = False
        Me.TitleBar1.LeftButtonTextSpacing = 5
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
        Me.TitleBar1.TabIndex = 0
        Me.TitleBar1.TitleText = ""
        Me.TitleBar1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblNC)
        Me.Controls.Add(Me.lblinfo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonBar1)
        Me.Controls.Add(Me.TitleBar1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.Text = "landeFen.com"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
