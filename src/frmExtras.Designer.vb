<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtras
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtras))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.share = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.request = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NSSSite = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.help = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.donate = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.developer = New System.Windows.Forms.PictureBox()
        Me.back = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.update = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.about = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Facebook = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.WhatsNew = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Blog = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(227, 41)
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(185, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 41)
        Me.Label1.Text = "Extra Features"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(98, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.Text = "Share"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'share
        '
        Me.share.Image = CType(resources.GetObject("share.Image"), System.Drawing.Image)
        Me.share.Location = New System.Drawing.Point(98, 133)
        Me.share.Name = "share"
        Me.share.Size = New System.Drawing.Size(50, 50)
        Me.share.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(98, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 30)
        Me.Label3.Text = "Request Song"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'request
        '
        Me.request.Image = CType(resources.GetObject("request.Image"), System.Drawing.Image)
        Me.request.Location = New System.Drawing.Point(98, 47)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(50, 50)
        Me.request.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(23, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.Text = "Web Site"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NSSSite
        '
        Me.NSSSite.Image = CType(resources.GetObject("NSSSite.Image"), System.Drawing.Image)
        Me.NSSSite.Location = New System.Drawing.Point(23, 47)
        Me.NSSSite.Name = "NSSSite"
        Me.NSSSite.Size = New System.Drawing.Size(50, 50)
        Me.NSSSite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(98, 262)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 20)
        Me.Label5.Text = "Help"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'help
        '
        Me.help.Image = CType(resources.GetObject("help.Image"), System.Drawing.Image)
        Me.help.Location = New System.Drawing.Point(98, 209)
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(50, 50)
        Me.help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(16, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 20)
        Me.Label6.Text = "Donate"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'donate
        '
        Me.donate.Image = CType(resources.GetObject("donate.Image"), System.Drawing.Image)
        Me.donate.Location = New System.Drawing.Point(23, 209)
        Me.donate.Name = "donate"
        Me.donate.Size = New System.Drawing.Size(50, 50)
        Me.donate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(163, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 20)
        Me.Label7.Text = "Developer"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'developer
        '
        Me.developer.Image = CType(resources.GetObject("developer.Image"), System.Drawing.Image)
        Me.developer.Location = New System.Drawing.Point(170, 133)
        Me.developer.Name = "developer"
        Me.developer.Size = New System.Drawing.Size(50, 50)
        Me.developer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'back
        '
        Me.back.Image = CType(resources.GetObject("back.Image"), System.Drawing.Image)
        Me.back.Location = New System.Drawing.Point(170, 291)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(50, 50)
        Me.back.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(98, 344)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 20)
        Me.Label9.Text = "Update"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'update
        '
        Me.update.Image = CType(resources.GetObject("update.Image"), System.Drawing.Image)
        Me.update.Location = New System.Drawing.Point(98, 291)
        Me.update.Name = "update"
        Me.update.Size = New System.Drawing.Size(50, 50)
        Me.update.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(170, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 20)
        Me.Label10.Text = "About"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'about
        '
        Me.about.Image = CType(resources.GetObject("about.Image"), System.Drawing.Image)
        Me.about.Location = New System.Drawing.Point(170, 209)
        Me.about.Name = "about"
        Me.about.Size = New System.Drawing.Size(50, 50)
        Me.about.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(170, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 20)
        Me.Label8.Text = "Back"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Facebook
        '
        Me.Facebook.Image = CType(resources.GetObject("Facebook.Image"), System.Drawing.Image)
        Me.Facebook.Location = New System.Drawing.Point(170, 47)
        Me.Facebook.Name = "Facebook"
        Me.Facebook.Size = New System.Drawing.Size(50, 50)
        Me.Facebook.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(170, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 20)
        Me.Label11.Text = "Follow us"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(12, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 20)
        Me.Label12.Text = "What's New?"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WhatsNew
        '
        Me.WhatsNew.Image = CType(resources.GetObject("WhatsNew.Image"), System.Drawing.Image)
        Me.WhatsNew.Location = New System.Drawing.Point(23, 291)
        Me.WhatsNew.Name = "WhatsNew"
        Me.WhatsNew.Size = New System.Drawing.Size(50, 50)
        Me.WhatsNew.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(23, 186)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 20)
        Me.Label13.Text = "Blog"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Blog
        '
        Me.Blog.Image = CType(resources.GetObject("Blog.Image"), System.Drawing.Image)
        Me.Blog.Location = New System.Drawing.Point(23, 133)
        Me.Blog.Name = "Blog"
        Me.Blog.Size = New System.Drawing.Size(50, 50)
        Me.Blog.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'frmExtras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Blog)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.WhatsNew)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Facebook)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.back)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.update)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.about)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.help)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.donate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.developer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.share)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NSSSite)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmExtras"
        Me.Text = "landeFen Mobile"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents share As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents request As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NSSSite As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents help As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents donate As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents developer As System.Windows.Forms.PictureBox
    Friend WithEvents back As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents update As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents about As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Facebook As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents WhatsNew As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Blog As System.Windows.Forms.PictureBox
End Class
