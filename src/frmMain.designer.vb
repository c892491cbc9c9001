<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.extra = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.hitz = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.alternative = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.comedy = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.jazz = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.jamz = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.mix = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.oldies = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.rock = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.country = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.NineMusic = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.EightMusic = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblTitle)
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
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(144, 41)
        Me.lblTitle.Text = "Click and listen to the radio stations below."
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(166, 348)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 20)
        Me.Label13.Text = "Extras"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'extra
        '
        Me.extra.Image = CType(resources.GetObject("extra.Image"), System.Drawing.Image)
        Me.extra.Location = New System.Drawing.Point(166, 295)
        Me.extra.Name = "extra"
        Me.extra.Size = New System.Drawing.Size(50, 50)
        Me.extra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(94, 348)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 20)
        Me.Label12.Text = "The Hitz"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'hitz
        '
        Me.hitz.Image = CType(resources.GetObject("hitz.Image"), System.Drawing.Image)
        Me.hitz.Location = New System.Drawing.Point(94, 295)
        Me.hitz.Name = "hitz"
        Me.hitz.Size = New System.Drawing.Size(50, 50)
        Me.hitz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(12, 348)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 20)
        Me.Label11.Text = "Alternative"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'alternative
        '
        Me.alternative.Image = CType(resources.GetObject("alternative.Image"), System.Drawing.Image)
        Me.alternative.Location = New System.Drawing.Point(19, 295)
        Me.alternative.Name = "alternative"
        Me.alternative.Size = New System.Drawing.Size(50, 50)
        Me.alternative.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(166, 263)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 20)
        Me.Label10.Text = "Comedy"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'comedy
        '
        Me.comedy.Image = CType(resources.GetObject("comedy.Image"), System.Drawing.Image)
        Me.comedy.Location = New System.Drawing.Point(166, 210)
        Me.comedy.Name = "comedy"
        Me.comedy.Size = New System.Drawing.Size(50, 50)
        Me.comedy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(94, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 20)
        Me.Label9.Text = "Jazz"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'jazz
        '
        Me.jazz.Image = CType(resources.GetObject("jazz.Image"), System.Drawing.Image)
        Me.jazz.Location = New System.Drawing.Point(94, 210)
        Me.jazz.Name = "jazz"
        Me.jazz.Size = New System.Drawing.Size(50, 50)
        Me.jazz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(19, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 20)
        Me.Label8.Text = "Jamz"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'jamz
        '
        Me.jamz.Image = CType(resources.GetObject("jamz.Image"), System.Drawing.Image)
        Me.jamz.Location = New System.Drawing.Point(19, 210)
        Me.jamz.Name = "jamz"
        Me.jamz.Size = New System.Drawing.Size(50, 50)
        Me.jamz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(166, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 20)
        Me.Label7.Text = "The Mix"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mix
        '
        Me.mix.Image = CType(resources.GetObject("mix.Image"), System.Drawing.Image)
        Me.mix.Location = New System.Drawing.Point(166, 127)
        Me.mix.Name = "mix"
        Me.mix.Size = New System.Drawing.Size(50, 50)
        Me.mix.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(87, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 20)
        Me.Label6.Text = "Oldies"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'oldies
        '
        Me.oldies.Image = CType(resources.GetObject("oldies.Image"), System.Drawing.Image)
        Me.oldies.Location = New System.Drawing.Point(94, 127)
        Me.oldies.Name = "oldies"
        Me.oldies.Size = New System.Drawing.Size(50, 50)
        Me.oldies.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(10, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 27)
        Me.Label5.Text = "Classic Rock"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rock
        '
        Me.rock.Image = CType(resources.GetObject("rock.Image"), System.Drawing.Image)
        Me.rock.Location = New System.Drawing.Point(19, 127)
        Me.rock.Name = "rock"
        Me.rock.Size = New System.Drawing.Size(50, 50)
        Me.rock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(166, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.Text = "Country"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'country
        '
        Me.country.Image = CType(resources.GetObject("country.Image"), System.Drawing.Image)
        Me.country.Location = New System.Drawing.Point(166, 47)
        Me.country.Name = "country"
        Me.country.Size = New System.Drawing.Size(50, 50)
        Me.country.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(87, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 20)
        Me.Label3.Text = "90's Music"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NineMusic
        '
        Me.NineMusic.Image = CType(resources.GetObject("NineMusic.Image"), System.Drawing.Image)
        Me.NineMusic.Location = New System.Drawing.Point(94, 47)
        Me.NineMusic.Name = "NineMusic"
        Me.NineMusic.Size = New System.Drawing.Size(50, 50)
        Me.NineMusic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(10, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.Text = "80's Music"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EightMusic
        '
        Me.EightMusic.Image = CType(resources.GetObject("EightMusic.Image"), System.Drawing.Image)
        Me.EightMusic.Location = New System.Drawing.Point(19, 47)
        Me.EightMusic.Name = "EightMusic"
        Me.EightMusic.Size = New System.Drawing.Size(50, 50)
        Me.EightMusic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.extra)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.hitz)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.alternative)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.comedy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.jazz)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.jamz)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.mix)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.oldies)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.rock)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.country)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NineMusic)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EightMusic)
        Me.Controls.Add(Me.Panel1)
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "landeFen Mobile"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents extra As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents hitz As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents alternative As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents comedy As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents jazz As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents jamz As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents mix As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents oldies As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rock As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents country As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NineMusic As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EightMusic As System.Windows.Forms.PictureBox

End Class
