Partial Class ViewOutputFiles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HtmlDataFile As System.Windows.Forms.LinkLabel
    Friend WithEvents ClosePgm As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WinBUGSodc As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WinBUGStxt As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMainOutputFile As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdf As System.Windows.Forms.LinkLabel
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Help As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panelTrap060 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblThisPkg As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ViewOutputFiles))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HtmlDataFile = New System.Windows.Forms.LinkLabel()
        Me.ClosePgm = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblMainOutputFile = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.WinBUGSodc = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pdf = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WinBUGStxt = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Help = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.panelTrap060 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblThisPkg = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panelTrap060.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Html data presentation"
        '
        'HtmlDataFile
        '
        Me.HtmlDataFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HtmlDataFile.LinkColor = System.Drawing.Color.DarkGreen
        Me.HtmlDataFile.Location = New System.Drawing.Point(32, 96)
        Me.HtmlDataFile.Name = "HtmlDataFile"
        Me.HtmlDataFile.Size = New System.Drawing.Size(640, 23)
        Me.HtmlDataFile.TabIndex = 1
        Me.HtmlDataFile.VisitedLinkColor = System.Drawing.Color.DarkSeaGreen
        '
        'ClosePgm
        '
        Me.ClosePgm.BackColor = System.Drawing.Color.DarkGreen
        Me.ClosePgm.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePgm.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClosePgm.Location = New System.Drawing.Point(592, 512)
        Me.ClosePgm.Name = "ClosePgm"
        Me.ClosePgm.Size = New System.Drawing.Size(152, 40)
        Me.ClosePgm.TabIndex = 3
        Me.ClosePgm.Text = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblMainOutputFile, Me.Label3, Me.WinBUGSodc})
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(24, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(720, 152)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main output files"
        '
        'lblMainOutputFile
        '
        Me.lblMainOutputFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainOutputFile.LinkColor = System.Drawing.Color.DarkGreen
        Me.lblMainOutputFile.Location = New System.Drawing.Point(32, 39)
        Me.lblMainOutputFile.Name = "lblMainOutputFile"
        Me.lblMainOutputFile.Size = New System.Drawing.Size(640, 23)
        Me.lblMainOutputFile.TabIndex = 2
        Me.lblMainOutputFile.VisitedLinkColor = System.Drawing.Color.DarkSeaGreen
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "WinBUGS odc output file"
        '
        'WinBUGSodc
        '
        Me.WinBUGSodc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinBUGSodc.LinkColor = System.Drawing.Color.DarkGreen
        Me.WinBUGSodc.Location = New System.Drawing.Point(32, 104)
        Me.WinBUGSodc.Name = "WinBUGSodc"
        Me.WinBUGSodc.Size = New System.Drawing.Size(640, 23)
        Me.WinBUGSodc.TabIndex = 4
        Me.WinBUGSodc.VisitedLinkColor = System.Drawing.Color.DarkSeaGreen
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.pdf, Me.Label4, Me.WinBUGStxt, Me.Label2, Me.Label1, Me.HtmlDataFile})
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(24, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(720, 272)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Secondary output files"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(656, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Plot of Individual Exposure Probabilities 95% credible intervals"
        '
        'pdf
        '
        Me.pdf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pdf.LinkColor = System.Drawing.Color.DarkGreen
        Me.pdf.Location = New System.Drawing.Point(32, 208)
        Me.pdf.Name = "pdf"
        Me.pdf.Size = New System.Drawing.Size(640, 23)
        Me.pdf.TabIndex = 8
        Me.pdf.VisitedLinkColor = System.Drawing.Color.DarkSeaGreen
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "WinBUGS text output file"
        '
        'WinBUGStxt
        '
        Me.WinBUGStxt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinBUGStxt.LinkColor = System.Drawing.Color.DarkGreen
        Me.WinBUGStxt.Location = New System.Drawing.Point(32, 152)
        Me.WinBUGStxt.Name = "WinBUGStxt"
        Me.WinBUGStxt.Size = New System.Drawing.Size(640, 23)
        Me.WinBUGStxt.TabIndex = 6
        Me.WinBUGStxt.VisitedLinkColor = System.Drawing.Color.DarkSeaGreen
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(648, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Note that a link to each output file listed below is present in the main html out" & _
        "put file above."
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Help})
        '
        'Help
        '
        Me.Help.Index = 0
        Me.Help.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        Me.Help.Text = "Help"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Instructions Manual (.pdf)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ClosePgm, Me.GroupBox1, Me.GroupBox2})
        Me.Panel1.Location = New System.Drawing.Point(48, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 584)
        Me.Panel1.TabIndex = 6
        '
        'panelTrap060
        '
        Me.panelTrap060.BackColor = System.Drawing.Color.Moccasin
        Me.panelTrap060.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox1, Me.Label6, Me.lblThisPkg, Me.Label7, Me.Label8})
        Me.panelTrap060.Location = New System.Drawing.Point(120, 672)
        Me.panelTrap060.Name = "panelTrap060"
        Me.panelTrap060.Size = New System.Drawing.Size(648, 162)
        Me.panelTrap060.TabIndex = 11
        Me.panelTrap060.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(464, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 136)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(32, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(416, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "please reinstall WinBUGS in a directory where you have write permission."
        '
        'lblThisPkg
        '
        Me.lblThisPkg.Location = New System.Drawing.Point(32, 88)
        Me.lblThisPkg.Name = "lblThisPkg"
        Me.lblThisPkg.Size = New System.Drawing.Size(416, 16)
        Me.lblThisPkg.TabIndex = 11
        Me.lblThisPkg.Text = "this.package.name"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(32, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(416, 32)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Trap 060 WinBUGS error message"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(32, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(416, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "To avoid this Trap #060 message the next time you run"
        '
        'ViewOutputFiles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(880, 897)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.panelTrap060, Me.Panel1})
        Me.Menu = Me.MainMenu1
        Me.Name = "ViewOutputFiles"
        Me.Text = "View Output Files"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.panelTrap060.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
