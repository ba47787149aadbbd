Partial Class inits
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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents prev As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NextTestInits As System.Windows.Forms.Button
    Friend WithEvents pnullU As System.Windows.Forms.TextBox
    Friend WithEvents SDWithinU As System.Windows.Forms.TextBox
    Friend WithEvents SDBetweenU As System.Windows.Forms.TextBox
    Friend WithEvents popMeanU As System.Windows.Forms.TextBox
    Friend WithEvents pnullE As System.Windows.Forms.TextBox
    Friend WithEvents SDWithinE As System.Windows.Forms.TextBox
    Friend WithEvents SDBetweenE As System.Windows.Forms.TextBox
    Friend WithEvents popMeanE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblBelowDetectionProbE As System.Windows.Forms.Label
    Friend WithEvents notepanel As System.Windows.Forms.Panel
    Friend WithEvents note As System.Windows.Forms.Label
    Friend WithEvents testname1 As System.Windows.Forms.Label
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents testname9 As System.Windows.Forms.Label
    Friend WithEvents testname8 As System.Windows.Forms.Label
    Friend WithEvents testname7 As System.Windows.Forms.Label
    Friend WithEvents testname6 As System.Windows.Forms.Label
    Friend WithEvents testname5 As System.Windows.Forms.Label
    Friend WithEvents testname4 As System.Windows.Forms.Label
    Friend WithEvents testname3 As System.Windows.Forms.Label
    Friend WithEvents testname0 As System.Windows.Forms.Label
    Friend WithEvents testname2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblSDWithin As System.Windows.Forms.Label
    Friend WithEvents lblSDBetween As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(inits))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.prev = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NextTestInits = New System.Windows.Forms.Button
        Me.pnullU = New System.Windows.Forms.TextBox
        Me.SDWithinU = New System.Windows.Forms.TextBox
        Me.SDBetweenU = New System.Windows.Forms.TextBox
        Me.popMeanU = New System.Windows.Forms.TextBox
        Me.pnullE = New System.Windows.Forms.TextBox
        Me.SDWithinE = New System.Windows.Forms.TextBox
        Me.SDBetweenE = New System.Windows.Forms.TextBox
        Me.popMeanE = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblSDBetween = New System.Windows.Forms.Label
        Me.lblSDWithin = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblBelowDetectionProbE = New System.Windows.Forms.Label
        Me.notepanel = New System.Windows.Forms.Panel
        Me.note = New System.Windows.Forms.Label
        Me.testname1 = New System.Windows.Forms.Label
        Me.ok = New System.Windows.Forms.Button
        Me.testname9 = New System.Windows.Forms.Label
        Me.testname8 = New System.Windows.Forms.Label
        Me.testname7 = New System.Windows.Forms.Label
        Me.testname6 = New System.Windows.Forms.Label
        Me.testname5 = New System.Windows.Forms.Label
        Me.testname4 = New System.Windows.Forms.Label
        Me.testname3 = New System.Windows.Forms.Label
        Me.testname0 = New System.Windows.Forms.Label
        Me.testname2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.notepanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Moccasin
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(544, 40)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Enter initial values for each parameter below, for both Exposed and Unexposed sub" & _
        "jects."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Moccasin
        Me.Label3.Location = New System.Drawing.Point(632, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 16)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Prevalence initial value"
        '
        'prev
        '
        Me.prev.Location = New System.Drawing.Point(696, 368)
        Me.prev.Name = "prev"
        Me.prev.TabIndex = 10
        Me.prev.Text = ""
        Me.prev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gold
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.notepanel)
        Me.Panel2.Location = New System.Drawing.Point(24, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(544, 400)
        Me.Panel2.TabIndex = 15
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.NextTestInits)
        Me.Panel1.Controls.Add(Me.pnullU)
        Me.Panel1.Controls.Add(Me.SDWithinU)
        Me.Panel1.Controls.Add(Me.SDBetweenU)
        Me.Panel1.Controls.Add(Me.popMeanU)
        Me.Panel1.Controls.Add(Me.pnullE)
        Me.Panel1.Controls.Add(Me.SDWithinE)
        Me.Panel1.Controls.Add(Me.SDBetweenE)
        Me.Panel1.Controls.Add(Me.popMeanE)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lblSDBetween)
        Me.Panel1.Controls.Add(Me.lblSDWithin)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblBelowDetectionProbE)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 296)
        Me.Panel1.TabIndex = 14
        '
        'NextTestInits
        '
        Me.NextTestInits.BackColor = System.Drawing.Color.Gold
        Me.NextTestInits.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextTestInits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NextTestInits.Location = New System.Drawing.Point(208, 248)
        Me.NextTestInits.Name = "NextTestInits"
        Me.NextTestInits.Size = New System.Drawing.Size(264, 24)
        Me.NextTestInits.TabIndex = 9
        Me.NextTestInits.Text = "Next test initial values >"
        '
        'pnullU
        '
        Me.pnullU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnullU.Location = New System.Drawing.Point(368, 200)
        Me.pnullU.Name = "pnullU"
        Me.pnullU.TabIndex = 8
        Me.pnullU.Text = ""
        Me.pnullU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SDWithinU
        '
        Me.SDWithinU.Location = New System.Drawing.Point(368, 160)
        Me.SDWithinU.Name = "SDWithinU"
        Me.SDWithinU.TabIndex = 6
        Me.SDWithinU.Text = ""
        Me.SDWithinU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SDBetweenU
        '
        Me.SDBetweenU.Location = New System.Drawing.Point(368, 120)
        Me.SDBetweenU.Name = "SDBetweenU"
        Me.SDBetweenU.TabIndex = 4
        Me.SDBetweenU.Text = ""
        Me.SDBetweenU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'popMeanU
        '
        Me.popMeanU.Location = New System.Drawing.Point(368, 80)
        Me.popMeanU.Name = "popMeanU"
        Me.popMeanU.TabIndex = 2
        Me.popMeanU.Text = ""
        Me.popMeanU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnullE
        '
        Me.pnullE.Location = New System.Drawing.Point(208, 200)
        Me.pnullE.Name = "pnullE"
        Me.pnullE.TabIndex = 7
        Me.pnullE.Text = ""
        Me.pnullE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SDWithinE
        '
        Me.SDWithinE.Location = New System.Drawing.Point(208, 160)
        Me.SDWithinE.Name = "SDWithinE"
        Me.SDWithinE.TabIndex = 5
        Me.SDWithinE.Text = ""
        Me.SDWithinE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SDBetweenE
        '
        Me.SDBetweenE.Location = New System.Drawing.Point(208, 120)
        Me.SDBetweenE.Name = "SDBetweenE"
        Me.SDBetweenE.TabIndex = 3
        Me.SDBetweenE.Text = ""
        Me.SDBetweenE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'popMeanE
        '
        Me.popMeanE.Location = New System.Drawing.Point(208, 80)
        Me.popMeanE.Name = "popMeanE"
        Me.popMeanE.TabIndex = 1
        Me.popMeanE.Text = ""
        Me.popMeanE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(208, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Exposed"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(376, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Unexposed"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSDBetween
        '
        Me.lblSDBetween.Location = New System.Drawing.Point(32, 120)
        Me.lblSDBetween.Name = "lblSDBetween"
        Me.lblSDBetween.Size = New System.Drawing.Size(120, 16)
        Me.lblSDBetween.TabIndex = 31
        Me.lblSDBetween.Text = "SD between"
        Me.lblSDBetween.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSDWithin
        '
        Me.lblSDWithin.Location = New System.Drawing.Point(32, 160)
        Me.lblSDWithin.Name = "lblSDWithin"
        Me.lblSDWithin.Size = New System.Drawing.Size(96, 16)
        Me.lblSDWithin.TabIndex = 30
        Me.lblSDWithin.Text = "SD within"
        Me.lblSDWithin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Population mean"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBelowDetectionProbE
        '
        Me.lblBelowDetectionProbE.Location = New System.Drawing.Point(32, 200)
        Me.lblBelowDetectionProbE.Name = "lblBelowDetectionProbE"
        Me.lblBelowDetectionProbE.Size = New System.Drawing.Size(176, 16)
        Me.lblBelowDetectionProbE.TabIndex = 32
        Me.lblBelowDetectionProbE.Text = "Below-Detection Probability "
        Me.lblBelowDetectionProbE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'notepanel
        '
        Me.notepanel.BackColor = System.Drawing.Color.DarkGreen
        Me.notepanel.Controls.Add(Me.note)
        Me.notepanel.Location = New System.Drawing.Point(224, 328)
        Me.notepanel.Name = "notepanel"
        Me.notepanel.Size = New System.Drawing.Size(304, 56)
        Me.notepanel.TabIndex = 16
        Me.notepanel.Visible = False
        '
        'note
        '
        Me.note.BackColor = System.Drawing.Color.Gold
        Me.note.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.note.ForeColor = System.Drawing.Color.DarkGreen
        Me.note.Location = New System.Drawing.Point(4, 4)
        Me.note.Name = "note"
        Me.note.Size = New System.Drawing.Size(296, 48)
        Me.note.TabIndex = 15
        Me.note.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'testname1
        '
        Me.testname1.BackColor = System.Drawing.Color.Moccasin
        Me.testname1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname1.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname1.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname1.Location = New System.Drawing.Point(560, 104)
        Me.testname1.Name = "testname1"
        Me.testname1.Size = New System.Drawing.Size(224, 24)
        Me.testname1.TabIndex = 28
        Me.testname1.Text = "Test Name"
        Me.testname1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname1.Visible = False
        '
        'ok
        '
        Me.ok.BackColor = System.Drawing.Color.DarkGreen
        Me.ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ok.Location = New System.Drawing.Point(600, 424)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(192, 56)
        Me.ok.TabIndex = 11
        Me.ok.Text = "Next >>"
        '
        'testname9
        '
        Me.testname9.BackColor = System.Drawing.Color.Moccasin
        Me.testname9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname9.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname9.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname9.Location = New System.Drawing.Point(560, 296)
        Me.testname9.Name = "testname9"
        Me.testname9.Size = New System.Drawing.Size(224, 24)
        Me.testname9.TabIndex = 36
        Me.testname9.Text = "Test Name"
        Me.testname9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname9.Visible = False
        '
        'testname8
        '
        Me.testname8.BackColor = System.Drawing.Color.Moccasin
        Me.testname8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname8.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname8.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname8.Location = New System.Drawing.Point(560, 272)
        Me.testname8.Name = "testname8"
        Me.testname8.Size = New System.Drawing.Size(224, 24)
        Me.testname8.TabIndex = 35
        Me.testname8.Text = "Test Name"
        Me.testname8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname8.Visible = False
        '
        'testname7
        '
        Me.testname7.BackColor = System.Drawing.Color.Moccasin
        Me.testname7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname7.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname7.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname7.Location = New System.Drawing.Point(560, 248)
        Me.testname7.Name = "testname7"
        Me.testname7.Size = New System.Drawing.Size(224, 24)
        Me.testname7.TabIndex = 34
        Me.testname7.Text = "Test Name"
        Me.testname7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname7.Visible = False
        '
        'testname6
        '
        Me.testname6.BackColor = System.Drawing.Color.Moccasin
        Me.testname6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname6.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname6.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname6.Location = New System.Drawing.Point(560, 224)
        Me.testname6.Name = "testname6"
        Me.testname6.Size = New System.Drawing.Size(224, 24)
        Me.testname6.TabIndex = 33
        Me.testname6.Text = "Test Name"
        Me.testname6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname6.Visible = False
        '
        'testname5
        '
        Me.testname5.BackColor = System.Drawing.Color.Moccasin
        Me.testname5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname5.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname5.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname5.Location = New System.Drawing.Point(560, 200)
        Me.testname5.Name = "testname5"
        Me.testname5.Size = New System.Drawing.Size(224, 24)
        Me.testname5.TabIndex = 32
        Me.testname5.Text = "Test Name"
        Me.testname5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname5.Visible = False
        '
        'testname4
        '
        Me.testname4.BackColor = System.Drawing.Color.Transparent
        Me.testname4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname4.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname4.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname4.Location = New System.Drawing.Point(560, 176)
        Me.testname4.Name = "testname4"
        Me.testname4.Size = New System.Drawing.Size(224, 24)
        Me.testname4.TabIndex = 31
        Me.testname4.Text = "Test Name"
        Me.testname4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname4.Visible = False
        '
        'testname3
        '
        Me.testname3.BackColor = System.Drawing.Color.Moccasin
        Me.testname3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname3.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname3.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname3.Location = New System.Drawing.Point(560, 152)
        Me.testname3.Name = "testname3"
        Me.testname3.Size = New System.Drawing.Size(224, 24)
        Me.testname3.TabIndex = 30
        Me.testname3.Text = "Test Name"
        Me.testname3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname3.Visible = False
        '
        'testname0
        '
        Me.testname0.BackColor = System.Drawing.Color.Transparent
        Me.testname0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname0.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname0.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname0.Location = New System.Drawing.Point(560, 80)
        Me.testname0.Name = "testname0"
        Me.testname0.Size = New System.Drawing.Size(224, 24)
        Me.testname0.TabIndex = 27
        Me.testname0.Text = "Test Name"
        Me.testname0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname0.Visible = False
        '
        'testname2
        '
        Me.testname2.BackColor = System.Drawing.Color.Moccasin
        Me.testname2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname2.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname2.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname2.Location = New System.Drawing.Point(560, 128)
        Me.testname2.Name = "testname2"
        Me.testname2.Size = New System.Drawing.Size(224, 24)
        Me.testname2.TabIndex = 29
        Me.testname2.Text = "Test Name"
        Me.testname2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Moccasin
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.prev)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.testname1)
        Me.Panel3.Controls.Add(Me.ok)
        Me.Panel3.Controls.Add(Me.testname9)
        Me.Panel3.Controls.Add(Me.testname8)
        Me.Panel3.Controls.Add(Me.testname7)
        Me.Panel3.Controls.Add(Me.testname6)
        Me.Panel3.Controls.Add(Me.testname5)
        Me.Panel3.Controls.Add(Me.testname4)
        Me.Panel3.Controls.Add(Me.testname3)
        Me.Panel3.Controls.Add(Me.testname0)
        Me.Panel3.Controls.Add(Me.testname2)
        Me.Panel3.Location = New System.Drawing.Point(64, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(808, 520)
        Me.Panel3.TabIndex = 39
        '
        'inits
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(952, 673)
        Me.Controls.Add(Me.Panel3)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Menu = Me.MainMenu1
        Me.Name = "inits"
        Me.Text = "Initial values"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.notepanel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
