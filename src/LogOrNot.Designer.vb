Partial Class LogOrNot
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents varlbl2 As System.Windows.Forms.Label
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents bottomline0 As System.Windows.Forms.Panel
	Friend WithEvents bottomline1 As System.Windows.Forms.Panel
	Friend WithEvents bottomline2 As System.Windows.Forms.Panel
	Friend WithEvents bottomline3 As System.Windows.Forms.Panel
	Friend WithEvents bottomline4 As System.Windows.Forms.Panel
	Friend WithEvents bottomline5 As System.Windows.Forms.Panel
	Friend WithEvents bottomline6 As System.Windows.Forms.Panel
	Friend WithEvents bottomline7 As System.Windows.Forms.Panel
	Friend WithEvents bottomline8 As System.Windows.Forms.Panel
	Friend WithEvents bottomline9 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons9 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons0 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons1 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons3 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons2 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons8 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons4 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons5 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons6 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttons7 As System.Windows.Forms.Panel
	Friend WithEvents orig9 As System.Windows.Forms.RadioButton
	Friend WithEvents log9 As System.Windows.Forms.RadioButton
	Friend WithEvents orig0 As System.Windows.Forms.RadioButton
	Friend WithEvents log0 As System.Windows.Forms.RadioButton
	Friend WithEvents orig1 As System.Windows.Forms.RadioButton
	Friend WithEvents log1 As System.Windows.Forms.RadioButton
	Friend WithEvents orig3 As System.Windows.Forms.RadioButton
	Friend WithEvents log3 As System.Windows.Forms.RadioButton
	Friend WithEvents orig2 As System.Windows.Forms.RadioButton
	Friend WithEvents log2 As System.Windows.Forms.RadioButton
	Friend WithEvents orig8 As System.Windows.Forms.RadioButton
	Friend WithEvents log8 As System.Windows.Forms.RadioButton
	Friend WithEvents orig4 As System.Windows.Forms.RadioButton
	Friend WithEvents log4 As System.Windows.Forms.RadioButton
	Friend WithEvents orig5 As System.Windows.Forms.RadioButton
	Friend WithEvents log5 As System.Windows.Forms.RadioButton
	Friend WithEvents orig6 As System.Windows.Forms.RadioButton
	Friend WithEvents log6 As System.Windows.Forms.RadioButton
	Friend WithEvents orig7 As System.Windows.Forms.RadioButton
	Friend WithEvents log7 As System.Windows.Forms.RadioButton
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents rbYes As System.Windows.Forms.RadioButton
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents radiobuttonsMeanLevel6 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel9 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel8 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel5 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel4 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel3 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel2 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel1 As System.Windows.Forms.Panel
	Friend WithEvents radiobuttonsMeanLevel0 As System.Windows.Forms.Panel
    Friend WithEvents radiobuttonsMeanLevel7 As System.Windows.Forms.Panel
    Friend WithEvents rbIndividualMeans0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndividualMeans7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGlobalMean7 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LogOrNot))
        Me.Label2 = New System.Windows.Forms.Label
        Me.varlbl2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bottomline0 = New System.Windows.Forms.Panel
        Me.bottomline1 = New System.Windows.Forms.Panel
        Me.bottomline2 = New System.Windows.Forms.Panel
        Me.bottomline3 = New System.Windows.Forms.Panel
        Me.bottomline4 = New System.Windows.Forms.Panel
        Me.bottomline5 = New System.Windows.Forms.Panel
        Me.bottomline6 = New System.Windows.Forms.Panel
        Me.bottomline7 = New System.Windows.Forms.Panel
        Me.bottomline8 = New System.Windows.Forms.Panel
        Me.bottomline9 = New System.Windows.Forms.Panel
        Me.radiobuttons9 = New System.Windows.Forms.Panel
        Me.orig9 = New System.Windows.Forms.RadioButton
        Me.log9 = New System.Windows.Forms.RadioButton
        Me.radiobuttons0 = New System.Windows.Forms.Panel
        Me.log0 = New System.Windows.Forms.RadioButton
        Me.orig0 = New System.Windows.Forms.RadioButton
        Me.radiobuttons1 = New System.Windows.Forms.Panel
        Me.log1 = New System.Windows.Forms.RadioButton
        Me.orig1 = New System.Windows.Forms.RadioButton
        Me.radiobuttons3 = New System.Windows.Forms.Panel
        Me.orig3 = New System.Windows.Forms.RadioButton
        Me.log3 = New System.Windows.Forms.RadioButton
        Me.radiobuttons2 = New System.Windows.Forms.Panel
        Me.orig2 = New System.Windows.Forms.RadioButton
        Me.log2 = New System.Windows.Forms.RadioButton
        Me.radiobuttons8 = New System.Windows.Forms.Panel
        Me.orig8 = New System.Windows.Forms.RadioButton
        Me.log8 = New System.Windows.Forms.RadioButton
        Me.radiobuttons4 = New System.Windows.Forms.Panel
        Me.orig4 = New System.Windows.Forms.RadioButton
        Me.log4 = New System.Windows.Forms.RadioButton
        Me.radiobuttons5 = New System.Windows.Forms.Panel
        Me.orig5 = New System.Windows.Forms.RadioButton
        Me.log5 = New System.Windows.Forms.RadioButton
        Me.radiobuttons6 = New System.Windows.Forms.Panel
        Me.orig6 = New System.Windows.Forms.RadioButton
        Me.log6 = New System.Windows.Forms.RadioButton
        Me.radiobuttons7 = New System.Windows.Forms.Panel
        Me.orig7 = New System.Windows.Forms.RadioButton
        Me.log7 = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.radiobuttonsMeanLevel9 = New System.Windows.Forms.Panel
        Me.rbGlobalMean9 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans9 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel8 = New System.Windows.Forms.Panel
        Me.rbGlobalMean8 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans8 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel6 = New System.Windows.Forms.Panel
        Me.rbGlobalMean6 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans6 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel5 = New System.Windows.Forms.Panel
        Me.rbGlobalMean5 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans5 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel4 = New System.Windows.Forms.Panel
        Me.rbGlobalMean4 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans4 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel3 = New System.Windows.Forms.Panel
        Me.rbGlobalMean3 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans3 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel2 = New System.Windows.Forms.Panel
        Me.rbGlobalMean2 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans2 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel1 = New System.Windows.Forms.Panel
        Me.rbGlobalMean1 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans1 = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.radiobuttonsMeanLevel0 = New System.Windows.Forms.Panel
        Me.rbGlobalMean0 = New System.Windows.Forms.RadioButton
        Me.rbIndividualMeans0 = New System.Windows.Forms.RadioButton
        Me.radiobuttonsMeanLevel7 = New System.Windows.Forms.Panel
        Me.rbIndividualMeans7 = New System.Windows.Forms.RadioButton
        Me.rbGlobalMean7 = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.radiobuttons9.SuspendLayout()
        Me.radiobuttons0.SuspendLayout()
        Me.radiobuttons1.SuspendLayout()
        Me.radiobuttons3.SuspendLayout()
        Me.radiobuttons2.SuspendLayout()
        Me.radiobuttons8.SuspendLayout()
        Me.radiobuttons4.SuspendLayout()
        Me.radiobuttons5.SuspendLayout()
        Me.radiobuttons6.SuspendLayout()
        Me.radiobuttons7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.radiobuttonsMeanLevel9.SuspendLayout()
        Me.radiobuttonsMeanLevel8.SuspendLayout()
        Me.radiobuttonsMeanLevel6.SuspendLayout()
        Me.radiobuttonsMeanLevel5.SuspendLayout()
        Me.radiobuttonsMeanLevel4.SuspendLayout()
        Me.radiobuttonsMeanLevel3.SuspendLayout()
        Me.radiobuttonsMeanLevel2.SuspendLayout()
        Me.radiobuttonsMeanLevel1.SuspendLayout()
        Me.radiobuttonsMeanLevel0.SuspendLayout()
        Me.radiobuttonsMeanLevel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(32, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Below is the list of variables to be analyzed"
        '
        'varlbl2
        '
        Me.varlbl2.BackColor = System.Drawing.SystemColors.Control
        Me.varlbl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.varlbl2.Location = New System.Drawing.Point(56, 168)
        Me.varlbl2.Name = "varlbl2"
        Me.varlbl2.Size = New System.Drawing.Size(168, 16)
        Me.varlbl2.TabIndex = 4
        Me.varlbl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.varlbl2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGreen
        Me.Button1.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(200, 416)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(216, 56)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Next >>"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 48)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Please indicate which variable is to be analyzed on the log scale and which are t" & _
            "o be analyzed in their original scale (as they were entered)."
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "Help"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Instructions Manual (.pdf)"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(264, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 16)
        Me.Label11.TabIndex = 17
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label13.Location = New System.Drawing.Point(40, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 23)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Original Scale"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label14.Location = New System.Drawing.Point(248, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 23)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Log Scale"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Location = New System.Drawing.Point(40, 144)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(376, 8)
        Me.Panel1.TabIndex = 28
        '
        'bottomline0
        '
        Me.bottomline0.BackColor = System.Drawing.Color.Gold
        Me.bottomline0.Location = New System.Drawing.Point(40, 168)
        Me.bottomline0.Name = "bottomline0"
        Me.bottomline0.Size = New System.Drawing.Size(528, 3)
        Me.bottomline0.TabIndex = 29
        '
        'bottomline1
        '
        Me.bottomline1.BackColor = System.Drawing.Color.Gold
        Me.bottomline1.Location = New System.Drawing.Point(40, 192)
        Me.bottomline1.Name = "bottomline1"
        Me.bottomline1.Size = New System.Drawing.Size(528, 3)
        Me.bottomline1.TabIndex = 32
        Me.bottomline1.Visible = False
        '
        'bottomline2
        '
        Me.bottomline2.BackColor = System.Drawing.Color.Gold
        Me.bottomline2.Location = New System.Drawing.Point(40, 216)
        Me.bottomline2.Name = "bottomline2"
        Me.bottomline2.Size = New System.Drawing.Size(528, 3)
        Me.bottomline2.TabIndex = 42
        Me.bottomline2.Visible = False
        '
        'bottomline3
        '
        Me.bottomline3.BackColor = System.Drawing.Color.Gold
        Me.bottomline3.Location = New System.Drawing.Point(40, 240)
        Me.bottomline3.Name = "bottomline3"
        Me.bottomline3.Size = New System.Drawing.Size(528, 3)
        Me.bottomline3.TabIndex = 46
        Me.bottomline3.Visible = False
        '
        'bottomline4
        '
        Me.bottomline4.BackColor = System.Drawing.Color.Gold
        Me.bottomline4.Location = New System.Drawing.Point(40, 264)
        Me.bottomline4.Name = "bottomline4"
        Me.bottomline4.Size = New System.Drawing.Size(528, 3)
        Me.bottomline4.TabIndex = 50
        Me.bottomline4.Visible = False
        '
        'bottomline5
        '
        Me.bottomline5.BackColor = System.Drawing.Color.Gold
        Me.bottomline5.Location = New System.Drawing.Point(40, 288)
        Me.bottomline5.Name = "bottomline5"
        Me.bottomline5.Size = New System.Drawing.Size(528, 3)
        Me.bottomline5.TabIndex = 54
        Me.bottomline5.Visible = False
        '
        'bottomline6
        '
        Me.bottomline6.BackColor = System.Drawing.Color.Gold
        Me.bottomline6.Location = New System.Drawing.Point(40, 312)
        Me.bottomline6.Name = "bottomline6"
        Me.bottomline6.Size = New System.Drawing.Size(528, 3)
        Me.bottomline6.TabIndex = 58
        Me.bottomline6.Visible = False
        '
        'bottomline7
        '
        Me.bottomline7.BackColor = System.Drawing.Color.Gold
        Me.bottomline7.Location = New System.Drawing.Point(40, 336)
        Me.bottomline7.Name = "bottomline7"
        Me.bottomline7.Size = New System.Drawing.Size(528, 3)
        Me.bottomline7.TabIndex = 62
        Me.bottomline7.Visible = False
        '
        'bottomline8
        '
        Me.bottomline8.BackColor = System.Drawing.Color.Gold
        Me.bottomline8.Location = New System.Drawing.Point(40, 360)
        Me.bottomline8.Name = "bottomline8"
        Me.bottomline8.Size = New System.Drawing.Size(528, 3)
        Me.bottomline8.TabIndex = 66
        Me.bottomline8.Visible = False
        '
        'bottomline9
        '
        Me.bottomline9.BackColor = System.Drawing.Color.Gold
        Me.bottomline9.Location = New System.Drawing.Point(40, 384)
        Me.bottomline9.Name = "bottomline9"
        Me.bottomline9.Size = New System.Drawing.Size(528, 3)
        Me.bottomline9.TabIndex = 70
        Me.bottomline9.Visible = False
        '
        'radiobuttons9
        '
        Me.radiobuttons9.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons9.Controls.Add(Me.orig9)
        Me.radiobuttons9.Controls.Add(Me.log9)
        Me.radiobuttons9.Location = New System.Drawing.Point(40, 368)
        Me.radiobuttons9.Name = "radiobuttons9"
        Me.radiobuttons9.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons9.TabIndex = 72
        Me.radiobuttons9.Visible = False
        '
        'orig9
        '
        Me.orig9.BackColor = System.Drawing.Color.Transparent
        Me.orig9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig9.Location = New System.Drawing.Point(0, 0)
        Me.orig9.Name = "orig9"
        Me.orig9.Size = New System.Drawing.Size(180, 16)
        Me.orig9.TabIndex = 0
        Me.orig9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log9
        '
        Me.log9.BackColor = System.Drawing.Color.Transparent
        Me.log9.Location = New System.Drawing.Point(200, 0)
        Me.log9.Name = "log9"
        Me.log9.Size = New System.Drawing.Size(180, 16)
        Me.log9.TabIndex = 1
        '
        'radiobuttons0
        '
        Me.radiobuttons0.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons0.Controls.Add(Me.log0)
        Me.radiobuttons0.Controls.Add(Me.orig0)
        Me.radiobuttons0.Location = New System.Drawing.Point(40, 152)
        Me.radiobuttons0.Name = "radiobuttons0"
        Me.radiobuttons0.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons0.TabIndex = 1
        Me.radiobuttons0.Visible = False
        '
        'log0
        '
        Me.log0.BackColor = System.Drawing.Color.Transparent
        Me.log0.Location = New System.Drawing.Point(200, 0)
        Me.log0.Name = "log0"
        Me.log0.Size = New System.Drawing.Size(180, 16)
        Me.log0.TabIndex = 1
        '
        'orig0
        '
        Me.orig0.BackColor = System.Drawing.Color.Transparent
        Me.orig0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig0.Location = New System.Drawing.Point(0, 0)
        Me.orig0.Name = "orig0"
        Me.orig0.Size = New System.Drawing.Size(180, 16)
        Me.orig0.TabIndex = 0
        Me.orig0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttons1
        '
        Me.radiobuttons1.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons1.Controls.Add(Me.log1)
        Me.radiobuttons1.Controls.Add(Me.orig1)
        Me.radiobuttons1.Location = New System.Drawing.Point(40, 176)
        Me.radiobuttons1.Name = "radiobuttons1"
        Me.radiobuttons1.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons1.TabIndex = 2
        Me.radiobuttons1.Visible = False
        '
        'log1
        '
        Me.log1.BackColor = System.Drawing.Color.Transparent
        Me.log1.Location = New System.Drawing.Point(200, 0)
        Me.log1.Name = "log1"
        Me.log1.Size = New System.Drawing.Size(180, 16)
        Me.log1.TabIndex = 1
        '
        'orig1
        '
        Me.orig1.BackColor = System.Drawing.Color.Transparent
        Me.orig1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig1.Location = New System.Drawing.Point(0, 0)
        Me.orig1.Name = "orig1"
        Me.orig1.Size = New System.Drawing.Size(180, 16)
        Me.orig1.TabIndex = 0
        Me.orig1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttons3
        '
        Me.radiobuttons3.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons3.Controls.Add(Me.orig3)
        Me.radiobuttons3.Controls.Add(Me.log3)
        Me.radiobuttons3.Location = New System.Drawing.Point(40, 224)
        Me.radiobuttons3.Name = "radiobuttons3"
        Me.radiobuttons3.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons3.TabIndex = 4
        Me.radiobuttons3.Visible = False
        '
        'orig3
        '
        Me.orig3.BackColor = System.Drawing.Color.Transparent
        Me.orig3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig3.Location = New System.Drawing.Point(0, 0)
        Me.orig3.Name = "orig3"
        Me.orig3.Size = New System.Drawing.Size(180, 16)
        Me.orig3.TabIndex = 0
        Me.orig3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log3
        '
        Me.log3.BackColor = System.Drawing.Color.Transparent
        Me.log3.Location = New System.Drawing.Point(200, 0)
        Me.log3.Name = "log3"
        Me.log3.Size = New System.Drawing.Size(180, 16)
        Me.log3.TabIndex = 1
        '
        'radiobuttons2
        '
        Me.radiobuttons2.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons2.Controls.Add(Me.orig2)
        Me.radiobuttons2.Controls.Add(Me.log2)
        Me.radiobuttons2.Location = New System.Drawing.Point(40, 200)
        Me.radiobuttons2.Name = "radiobuttons2"
        Me.radiobuttons2.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons2.TabIndex = 3
        Me.radiobuttons2.Visible = False
        '
        'orig2
        '
        Me.orig2.BackColor = System.Drawing.Color.Transparent
        Me.orig2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig2.Location = New System.Drawing.Point(0, 0)
        Me.orig2.Name = "orig2"
        Me.orig2.Size = New System.Drawing.Size(180, 16)
        Me.orig2.TabIndex = 0
        Me.orig2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log2
        '
        Me.log2.BackColor = System.Drawing.Color.Transparent
        Me.log2.Location = New System.Drawing.Point(200, 0)
        Me.log2.Name = "log2"
        Me.log2.Size = New System.Drawing.Size(180, 16)
        Me.log2.TabIndex = 1
        '
        'radiobuttons8
        '
        Me.radiobuttons8.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons8.Controls.Add(Me.orig8)
        Me.radiobuttons8.Controls.Add(Me.log8)
        Me.radiobuttons8.Location = New System.Drawing.Point(40, 344)
        Me.radiobuttons8.Name = "radiobuttons8"
        Me.radiobuttons8.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons8.TabIndex = 73
        Me.radiobuttons8.Visible = False
        '
        'orig8
        '
        Me.orig8.BackColor = System.Drawing.Color.Transparent
        Me.orig8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig8.Location = New System.Drawing.Point(0, 0)
        Me.orig8.Name = "orig8"
        Me.orig8.Size = New System.Drawing.Size(180, 16)
        Me.orig8.TabIndex = 0
        Me.orig8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log8
        '
        Me.log8.BackColor = System.Drawing.Color.Transparent
        Me.log8.Location = New System.Drawing.Point(200, 0)
        Me.log8.Name = "log8"
        Me.log8.Size = New System.Drawing.Size(180, 16)
        Me.log8.TabIndex = 1
        '
        'radiobuttons4
        '
        Me.radiobuttons4.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons4.Controls.Add(Me.orig4)
        Me.radiobuttons4.Controls.Add(Me.log4)
        Me.radiobuttons4.Location = New System.Drawing.Point(40, 248)
        Me.radiobuttons4.Name = "radiobuttons4"
        Me.radiobuttons4.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons4.TabIndex = 5
        Me.radiobuttons4.Visible = False
        '
        'orig4
        '
        Me.orig4.BackColor = System.Drawing.Color.Transparent
        Me.orig4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig4.Location = New System.Drawing.Point(0, 0)
        Me.orig4.Name = "orig4"
        Me.orig4.Size = New System.Drawing.Size(180, 16)
        Me.orig4.TabIndex = 0
        Me.orig4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log4
        '
        Me.log4.BackColor = System.Drawing.Color.Transparent
        Me.log4.Location = New System.Drawing.Point(200, 0)
        Me.log4.Name = "log4"
        Me.log4.Size = New System.Drawing.Size(180, 16)
        Me.log4.TabIndex = 1
        '
        'radiobuttons5
        '
        Me.radiobuttons5.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons5.Controls.Add(Me.orig5)
        Me.radiobuttons5.Controls.Add(Me.log5)
        Me.radiobuttons5.Location = New System.Drawing.Point(40, 272)
        Me.radiobuttons5.Name = "radiobuttons5"
        Me.radiobuttons5.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons5.TabIndex = 78
        Me.radiobuttons5.Visible = False
        '
        'orig5
        '
        Me.orig5.BackColor = System.Drawing.Color.Transparent
        Me.orig5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig5.Location = New System.Drawing.Point(0, 0)
        Me.orig5.Name = "orig5"
        Me.orig5.Size = New System.Drawing.Size(180, 16)
        Me.orig5.TabIndex = 0
        Me.orig5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log5
        '
        Me.log5.BackColor = System.Drawing.Color.Transparent
        Me.log5.Location = New System.Drawing.Point(200, 0)
        Me.log5.Name = "log5"
        Me.log5.Size = New System.Drawing.Size(180, 16)
        Me.log5.TabIndex = 1
        '
        'radiobuttons6
        '
        Me.radiobuttons6.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons6.Controls.Add(Me.orig6)
        Me.radiobuttons6.Controls.Add(Me.log6)
        Me.radiobuttons6.Location = New System.Drawing.Point(40, 296)
        Me.radiobuttons6.Name = "radiobuttons6"
        Me.radiobuttons6.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons6.TabIndex = 79
        Me.radiobuttons6.Visible = False
        '
        'orig6
        '
        Me.orig6.BackColor = System.Drawing.Color.Transparent
        Me.orig6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig6.Location = New System.Drawing.Point(0, 0)
        Me.orig6.Name = "orig6"
        Me.orig6.Size = New System.Drawing.Size(180, 16)
        Me.orig6.TabIndex = 0
        Me.orig6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log6
        '
        Me.log6.BackColor = System.Drawing.Color.Transparent
        Me.log6.Location = New System.Drawing.Point(200, 0)
        Me.log6.Name = "log6"
        Me.log6.Size = New System.Drawing.Size(180, 16)
        Me.log6.TabIndex = 1
        '
        'radiobuttons7
        '
        Me.radiobuttons7.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttons7.Controls.Add(Me.orig7)
        Me.radiobuttons7.Controls.Add(Me.log7)
        Me.radiobuttons7.Location = New System.Drawing.Point(40, 320)
        Me.radiobuttons7.Name = "radiobuttons7"
        Me.radiobuttons7.Size = New System.Drawing.Size(376, 16)
        Me.radiobuttons7.TabIndex = 80
        Me.radiobuttons7.Visible = False
        '
        'orig7
        '
        Me.orig7.BackColor = System.Drawing.Color.Transparent
        Me.orig7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.orig7.Location = New System.Drawing.Point(0, 0)
        Me.orig7.Name = "orig7"
        Me.orig7.Size = New System.Drawing.Size(180, 16)
        Me.orig7.TabIndex = 0
        Me.orig7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'log7
        '
        Me.log7.BackColor = System.Drawing.Color.Transparent
        Me.log7.Location = New System.Drawing.Point(200, 0)
        Me.log7.Name = "log7"
        Me.log7.Size = New System.Drawing.Size(180, 16)
        Me.log7.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Moccasin
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel9)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel8)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel6)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel5)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel4)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel3)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel2)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel1)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel0)
        Me.Panel2.Controls.Add(Me.bottomline7)
        Me.Panel2.Controls.Add(Me.bottomline8)
        Me.Panel2.Controls.Add(Me.bottomline9)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.bottomline1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.bottomline6)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.bottomline4)
        Me.Panel2.Controls.Add(Me.bottomline5)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.bottomline2)
        Me.Panel2.Controls.Add(Me.bottomline3)
        Me.Panel2.Controls.Add(Me.bottomline0)
        Me.Panel2.Controls.Add(Me.radiobuttons1)
        Me.Panel2.Controls.Add(Me.radiobuttons0)
        Me.Panel2.Controls.Add(Me.radiobuttons9)
        Me.Panel2.Controls.Add(Me.radiobuttons2)
        Me.Panel2.Controls.Add(Me.radiobuttons8)
        Me.Panel2.Controls.Add(Me.radiobuttons4)
        Me.Panel2.Controls.Add(Me.radiobuttons5)
        Me.Panel2.Controls.Add(Me.radiobuttons6)
        Me.Panel2.Controls.Add(Me.radiobuttons7)
        Me.Panel2.Controls.Add(Me.radiobuttons3)
        Me.Panel2.Controls.Add(Me.radiobuttonsMeanLevel7)
        Me.Panel2.Location = New System.Drawing.Point(48, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 528)
        Me.Panel2.TabIndex = 81
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(432, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 72)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "For each variable, indicate whether you would like individual or group  level means"
        '
        'radiobuttonsMeanLevel9
        '
        Me.radiobuttonsMeanLevel9.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel9.Controls.Add(Me.rbGlobalMean9)
        Me.radiobuttonsMeanLevel9.Controls.Add(Me.rbIndividualMeans9)
        Me.radiobuttonsMeanLevel9.Location = New System.Drawing.Point(440, 368)
        Me.radiobuttonsMeanLevel9.Name = "radiobuttonsMeanLevel9"
        Me.radiobuttonsMeanLevel9.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel9.TabIndex = 93
        Me.radiobuttonsMeanLevel9.Visible = False
        '
        'rbGlobalMean9
        '
        Me.rbGlobalMean9.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean9.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean9.Name = "rbGlobalMean9"
        Me.rbGlobalMean9.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean9.TabIndex = 1
        '
        'rbIndividualMeans9
        '
        Me.rbIndividualMeans9.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans9.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans9.Name = "rbIndividualMeans9"
        Me.rbIndividualMeans9.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans9.TabIndex = 0
        Me.rbIndividualMeans9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel8
        '
        Me.radiobuttonsMeanLevel8.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel8.Controls.Add(Me.rbGlobalMean8)
        Me.radiobuttonsMeanLevel8.Controls.Add(Me.rbIndividualMeans8)
        Me.radiobuttonsMeanLevel8.Location = New System.Drawing.Point(440, 344)
        Me.radiobuttonsMeanLevel8.Name = "radiobuttonsMeanLevel8"
        Me.radiobuttonsMeanLevel8.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel8.TabIndex = 92
        Me.radiobuttonsMeanLevel8.Visible = False
        '
        'rbGlobalMean8
        '
        Me.rbGlobalMean8.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean8.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean8.Name = "rbGlobalMean8"
        Me.rbGlobalMean8.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean8.TabIndex = 1
        '
        'rbIndividualMeans8
        '
        Me.rbIndividualMeans8.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans8.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans8.Name = "rbIndividualMeans8"
        Me.rbIndividualMeans8.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans8.TabIndex = 0
        Me.rbIndividualMeans8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel6
        '
        Me.radiobuttonsMeanLevel6.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel6.Controls.Add(Me.rbGlobalMean6)
        Me.radiobuttonsMeanLevel6.Controls.Add(Me.rbIndividualMeans6)
        Me.radiobuttonsMeanLevel6.Location = New System.Drawing.Point(440, 296)
        Me.radiobuttonsMeanLevel6.Name = "radiobuttonsMeanLevel6"
        Me.radiobuttonsMeanLevel6.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel6.TabIndex = 90
        Me.radiobuttonsMeanLevel6.Visible = False
        '
        'rbGlobalMean6
        '
        Me.rbGlobalMean6.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean6.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean6.Name = "rbGlobalMean6"
        Me.rbGlobalMean6.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean6.TabIndex = 1
        '
        'rbIndividualMeans6
        '
        Me.rbIndividualMeans6.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans6.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans6.Name = "rbIndividualMeans6"
        Me.rbIndividualMeans6.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans6.TabIndex = 0
        Me.rbIndividualMeans6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel5
        '
        Me.radiobuttonsMeanLevel5.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel5.Controls.Add(Me.rbGlobalMean5)
        Me.radiobuttonsMeanLevel5.Controls.Add(Me.rbIndividualMeans5)
        Me.radiobuttonsMeanLevel5.Location = New System.Drawing.Point(440, 272)
        Me.radiobuttonsMeanLevel5.Name = "radiobuttonsMeanLevel5"
        Me.radiobuttonsMeanLevel5.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel5.TabIndex = 89
        Me.radiobuttonsMeanLevel5.Visible = False
        '
        'rbGlobalMean5
        '
        Me.rbGlobalMean5.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean5.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean5.Name = "rbGlobalMean5"
        Me.rbGlobalMean5.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean5.TabIndex = 1
        '
        'rbIndividualMeans5
        '
        Me.rbIndividualMeans5.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans5.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans5.Name = "rbIndividualMeans5"
        Me.rbIndividualMeans5.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans5.TabIndex = 0
        Me.rbIndividualMeans5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel4
        '
        Me.radiobuttonsMeanLevel4.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel4.Controls.Add(Me.rbGlobalMean4)
        Me.radiobuttonsMeanLevel4.Controls.Add(Me.rbIndividualMeans4)
        Me.radiobuttonsMeanLevel4.Location = New System.Drawing.Point(440, 248)
        Me.radiobuttonsMeanLevel4.Name = "radiobuttonsMeanLevel4"
        Me.radiobuttonsMeanLevel4.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel4.TabIndex = 88
        Me.radiobuttonsMeanLevel4.Visible = False
        '
        'rbGlobalMean4
        '
        Me.rbGlobalMean4.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean4.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean4.Name = "rbGlobalMean4"
        Me.rbGlobalMean4.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean4.TabIndex = 1
        '
        'rbIndividualMeans4
        '
        Me.rbIndividualMeans4.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans4.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans4.Name = "rbIndividualMeans4"
        Me.rbIndividualMeans4.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans4.TabIndex = 0
        Me.rbIndividualMeans4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel3
        '
        Me.radiobuttonsMeanLevel3.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel3.Controls.Add(Me.rbGlobalMean3)
        Me.radiobuttonsMeanLevel3.Controls.Add(Me.rbIndividualMeans3)
        Me.radiobuttonsMeanLevel3.Location = New System.Drawing.Point(440, 224)
        Me.radiobuttonsMeanLevel3.Name = "radiobuttonsMeanLevel3"
        Me.radiobuttonsMeanLevel3.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel3.TabIndex = 87
        Me.radiobuttonsMeanLevel3.Visible = False
        '
        'rbGlobalMean3
        '
        Me.rbGlobalMean3.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean3.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean3.Name = "rbGlobalMean3"
        Me.rbGlobalMean3.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean3.TabIndex = 1
        '
        'rbIndividualMeans3
        '
        Me.rbIndividualMeans3.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans3.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans3.Name = "rbIndividualMeans3"
        Me.rbIndividualMeans3.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans3.TabIndex = 0
        Me.rbIndividualMeans3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel2
        '
        Me.radiobuttonsMeanLevel2.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel2.Controls.Add(Me.rbGlobalMean2)
        Me.radiobuttonsMeanLevel2.Controls.Add(Me.rbIndividualMeans2)
        Me.radiobuttonsMeanLevel2.Location = New System.Drawing.Point(440, 200)
        Me.radiobuttonsMeanLevel2.Name = "radiobuttonsMeanLevel2"
        Me.radiobuttonsMeanLevel2.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel2.TabIndex = 86
        Me.radiobuttonsMeanLevel2.Visible = False
        '
        'rbGlobalMean2
        '
        Me.rbGlobalMean2.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean2.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean2.Name = "rbGlobalMean2"
        Me.rbGlobalMean2.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean2.TabIndex = 1
        '
        'rbIndividualMeans2
        '
        Me.rbIndividualMeans2.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans2.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans2.Name = "rbIndividualMeans2"
        Me.rbIndividualMeans2.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans2.TabIndex = 0
        Me.rbIndividualMeans2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel1
        '
        Me.radiobuttonsMeanLevel1.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel1.Controls.Add(Me.rbGlobalMean1)
        Me.radiobuttonsMeanLevel1.Controls.Add(Me.rbIndividualMeans1)
        Me.radiobuttonsMeanLevel1.Location = New System.Drawing.Point(440, 176)
        Me.radiobuttonsMeanLevel1.Name = "radiobuttonsMeanLevel1"
        Me.radiobuttonsMeanLevel1.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel1.TabIndex = 85
        Me.radiobuttonsMeanLevel1.Visible = False
        '
        'rbGlobalMean1
        '
        Me.rbGlobalMean1.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean1.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean1.Name = "rbGlobalMean1"
        Me.rbGlobalMean1.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean1.TabIndex = 1
        '
        'rbIndividualMeans1
        '
        Me.rbIndividualMeans1.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans1.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans1.Name = "rbIndividualMeans1"
        Me.rbIndividualMeans1.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans1.TabIndex = 0
        Me.rbIndividualMeans1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gold
        Me.Panel3.Location = New System.Drawing.Point(440, 144)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(128, 8)
        Me.Panel3.TabIndex = 84
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(512, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 48)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Group"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(440, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 48)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Individual"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'radiobuttonsMeanLevel0
        '
        Me.radiobuttonsMeanLevel0.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel0.Controls.Add(Me.rbGlobalMean0)
        Me.radiobuttonsMeanLevel0.Controls.Add(Me.rbIndividualMeans0)
        Me.radiobuttonsMeanLevel0.Location = New System.Drawing.Point(440, 152)
        Me.radiobuttonsMeanLevel0.Name = "radiobuttonsMeanLevel0"
        Me.radiobuttonsMeanLevel0.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel0.TabIndex = 81
        Me.radiobuttonsMeanLevel0.Visible = False
        '
        'rbGlobalMean0
        '
        Me.rbGlobalMean0.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean0.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean0.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean0.Name = "rbGlobalMean0"
        Me.rbGlobalMean0.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean0.TabIndex = 1
        '
        'rbIndividualMeans0
        '
        Me.rbIndividualMeans0.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans0.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans0.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans0.Name = "rbIndividualMeans0"
        Me.rbIndividualMeans0.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans0.TabIndex = 0
        Me.rbIndividualMeans0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'radiobuttonsMeanLevel7
        '
        Me.radiobuttonsMeanLevel7.BackColor = System.Drawing.Color.Transparent
        Me.radiobuttonsMeanLevel7.Controls.Add(Me.rbIndividualMeans7)
        Me.radiobuttonsMeanLevel7.Controls.Add(Me.rbGlobalMean7)
        Me.radiobuttonsMeanLevel7.Location = New System.Drawing.Point(440, 320)
        Me.radiobuttonsMeanLevel7.Name = "radiobuttonsMeanLevel7"
        Me.radiobuttonsMeanLevel7.Size = New System.Drawing.Size(128, 16)
        Me.radiobuttonsMeanLevel7.TabIndex = 91
        Me.radiobuttonsMeanLevel7.Visible = False
        '
        'rbIndividualMeans7
        '
        Me.rbIndividualMeans7.BackColor = System.Drawing.Color.Transparent
        Me.rbIndividualMeans7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbIndividualMeans7.Location = New System.Drawing.Point(0, 0)
        Me.rbIndividualMeans7.Name = "rbIndividualMeans7"
        Me.rbIndividualMeans7.Size = New System.Drawing.Size(64, 16)
        Me.rbIndividualMeans7.TabIndex = 2
        Me.rbIndividualMeans7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rbGlobalMean7
        '
        Me.rbGlobalMean7.BackColor = System.Drawing.Color.Transparent
        Me.rbGlobalMean7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGlobalMean7.Location = New System.Drawing.Point(64, 0)
        Me.rbGlobalMean7.Name = "rbGlobalMean7"
        Me.rbGlobalMean7.Size = New System.Drawing.Size(64, 16)
        Me.rbGlobalMean7.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(416, 144)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(24, 248)
        Me.Panel4.TabIndex = 95
        '
        'LogOrNot
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(704, 641)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.varlbl2)
        Me.Menu = Me.MainMenu1
        Me.Name = "LogOrNot"
        Me.Text = "LogOrNot"
        Me.radiobuttons9.ResumeLayout(False)
        Me.radiobuttons0.ResumeLayout(False)
        Me.radiobuttons1.ResumeLayout(False)
        Me.radiobuttons3.ResumeLayout(False)
        Me.radiobuttons2.ResumeLayout(False)
        Me.radiobuttons8.ResumeLayout(False)
        Me.radiobuttons4.ResumeLayout(False)
        Me.radiobuttons5.ResumeLayout(False)
        Me.radiobuttons6.ResumeLayout(False)
        Me.radiobuttons7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.radiobuttonsMeanLevel9.ResumeLayout(False)
        Me.radiobuttonsMeanLevel8.ResumeLayout(False)
        Me.radiobuttonsMeanLevel6.ResumeLayout(False)
        Me.radiobuttonsMeanLevel5.ResumeLayout(False)
        Me.radiobuttonsMeanLevel4.ResumeLayout(False)
        Me.radiobuttonsMeanLevel3.ResumeLayout(False)
        Me.radiobuttonsMeanLevel2.ResumeLayout(False)
        Me.radiobuttonsMeanLevel1.ResumeLayout(False)
        Me.radiobuttonsMeanLevel0.ResumeLayout(False)
        Me.radiobuttonsMeanLevel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
