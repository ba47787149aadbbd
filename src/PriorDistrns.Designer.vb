<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriorDistrns
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CurrentTestLabel As System.Windows.Forms.TextBox
    Friend WithEvents DetectionLimit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NoDetectionLimit As System.Windows.Forms.CheckBox
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents testname0 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents testname1 As System.Windows.Forms.Label
    Friend WithEvents testname2 As System.Windows.Forms.Label
    Friend WithEvents testname5 As System.Windows.Forms.Label
    Friend WithEvents testname4 As System.Windows.Forms.Label
    Friend WithEvents testname3 As System.Windows.Forms.Label
    Friend WithEvents testname7 As System.Windows.Forms.Label
    Friend WithEvents testname6 As System.Windows.Forms.Label
    Friend WithEvents testname8 As System.Windows.Forms.Label
    Friend WithEvents testname9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents popsdE As System.Windows.Forms.TextBox
    Friend WithEvents popmeanE As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sdwithinEU As System.Windows.Forms.TextBox
    Friend WithEvents sdwithinEL As System.Windows.Forms.TextBox
    Friend WithEvents sdbetweenEU As System.Windows.Forms.TextBox
    Friend WithEvents sdbetweenEL As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sdbetweenUU As System.Windows.Forms.TextBox
    Friend WithEvents sdbetweenUL As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sdwithinUU As System.Windows.Forms.TextBox
    Friend WithEvents sdwithinUL As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents popsdU As System.Windows.Forms.TextBox
    Friend WithEvents popmeanU As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblThisTest As System.Windows.Forms.Label
    Friend WithEvents listboxOtherTests As System.Windows.Forms.ListBox
    Friend WithEvents lblOtherTests As System.Windows.Forms.Label
    Friend WithEvents listboxThisTest As System.Windows.Forms.ListBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents NextTestDescription As System.Windows.Forms.Button
    Friend WithEvents p0Ebeta As System.Windows.Forms.TextBox
    Friend WithEvents p0Ealpha As System.Windows.Forms.TextBox
    Friend WithEvents p0Ubeta As System.Windows.Forms.TextBox
    Friend WithEvents p0Ualpha As System.Windows.Forms.TextBox
    Friend WithEvents lblBelowDetectionProbE As System.Windows.Forms.Label
    Friend WithEvents lblBelowDetectionProbU As System.Windows.Forms.Label
    Friend WithEvents lblBelowDetectionProbEalpha As System.Windows.Forms.Label
    Friend WithEvents lblBelowDetectionProbEbeta As System.Windows.Forms.Label
    Friend WithEvents lblBelowDetectionProbUalpha As System.Windows.Forms.Label
    Friend WithEvents lblBelowDetectionProbUbeta As System.Windows.Forms.Label
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Help As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents DetectionLimitScale As System.Windows.Forms.ComboBox
    Friend WithEvents moments2parmsU As System.Windows.Forms.Button
    Friend WithEvents moments2parmsE As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblIndividualVariationE As System.Windows.Forms.Label
    Friend WithEvents lblIndividualVariationU As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinE As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinU As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinULE As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinLLE As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinULU As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinLLU As System.Windows.Forms.Label
    Friend WithEvents lblSDBetweenE As System.Windows.Forms.Label
    Friend WithEvents lblIndividualMeansVariationE As System.Windows.Forms.Label
    Friend WithEvents lblIndividualMeansVariationU As System.Windows.Forms.Label
    Friend WithEvents lblSDBetweenU As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PriorDistrns))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.moments2parmsE = New System.Windows.Forms.Button
        Me.lblBelowDetectionProbEalpha = New System.Windows.Forms.Label
        Me.p0Ebeta = New System.Windows.Forms.TextBox
        Me.p0Ealpha = New System.Windows.Forms.TextBox
        Me.lblBelowDetectionProbEbeta = New System.Windows.Forms.Label
        Me.sdbetweenEL = New System.Windows.Forms.TextBox
        Me.lblSDBetweenE = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblIndividualMeansVariationE = New System.Windows.Forms.Label
        Me.sdbetweenEU = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblSDWithinE = New System.Windows.Forms.Label
        Me.sdwithinEU = New System.Windows.Forms.TextBox
        Me.sdwithinEL = New System.Windows.Forms.TextBox
        Me.lblSDWithinULE = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.popsdE = New System.Windows.Forms.TextBox
        Me.popmeanE = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblIndividualVariationE = New System.Windows.Forms.Label
        Me.lblSDWithinLLE = New System.Windows.Forms.Label
        Me.lblBelowDetectionProbE = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NextTestDescription = New System.Windows.Forms.Button
        Me.lblOtherTests = New System.Windows.Forms.Label
        Me.lblThisTest = New System.Windows.Forms.Label
        Me.listboxOtherTests = New System.Windows.Forms.ListBox
        Me.listboxThisTest = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.moments2parmsU = New System.Windows.Forms.Button
        Me.lblBelowDetectionProbUalpha = New System.Windows.Forms.Label
        Me.p0Ubeta = New System.Windows.Forms.TextBox
        Me.p0Ualpha = New System.Windows.Forms.TextBox
        Me.lblBelowDetectionProbUbeta = New System.Windows.Forms.Label
        Me.lblBelowDetectionProbU = New System.Windows.Forms.Label
        Me.sdbetweenUL = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblIndividualMeansVariationU = New System.Windows.Forms.Label
        Me.lblSDBetweenU = New System.Windows.Forms.Label
        Me.sdbetweenUU = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblSDWithinU = New System.Windows.Forms.Label
        Me.sdwithinUU = New System.Windows.Forms.TextBox
        Me.sdwithinUL = New System.Windows.Forms.TextBox
        Me.lblSDWithinULU = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.popsdU = New System.Windows.Forms.TextBox
        Me.popmeanU = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblIndividualVariationU = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblSDWithinLLU = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CurrentTestLabel = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DetectionLimit = New System.Windows.Forms.TextBox
        Me.DetectionLimitScale = New System.Windows.Forms.ComboBox
        Me.lbl = New System.Windows.Forms.Label
        Me.NoDetectionLimit = New System.Windows.Forms.CheckBox
        Me.testname0 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.testname1 = New System.Windows.Forms.Label
        Me.testname2 = New System.Windows.Forms.Label
        Me.testname5 = New System.Windows.Forms.Label
        Me.testname4 = New System.Windows.Forms.Label
        Me.testname3 = New System.Windows.Forms.Label
        Me.testname8 = New System.Windows.Forms.Label
        Me.testname7 = New System.Windows.Forms.Label
        Me.testname6 = New System.Windows.Forms.Label
        Me.testname9 = New System.Windows.Forms.Label
        Me.ok = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Help = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox1.Controls.Add(Me.moments2parmsE)
        Me.GroupBox1.Controls.Add(Me.lblBelowDetectionProbEalpha)
        Me.GroupBox1.Controls.Add(Me.p0Ebeta)
        Me.GroupBox1.Controls.Add(Me.p0Ealpha)
        Me.GroupBox1.Controls.Add(Me.lblBelowDetectionProbEbeta)
        Me.GroupBox1.Controls.Add(Me.sdbetweenEL)
        Me.GroupBox1.Controls.Add(Me.lblSDBetweenE)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.lblIndividualMeansVariationE)
        Me.GroupBox1.Controls.Add(Me.sdbetweenEU)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.lblSDWithinE)
        Me.GroupBox1.Controls.Add(Me.sdwithinEU)
        Me.GroupBox1.Controls.Add(Me.sdwithinEL)
        Me.GroupBox1.Controls.Add(Me.lblSDWithinULE)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.popsdE)
        Me.GroupBox1.Controls.Add(Me.popmeanE)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblIndividualVariationE)
        Me.GroupBox1.Controls.Add(Me.lblSDWithinLLE)
        Me.GroupBox1.Controls.Add(Me.lblBelowDetectionProbE)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 344)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Exposed"
        '
        'moments2parmsE
        '
        Me.moments2parmsE.BackColor = System.Drawing.Color.Gold
        Me.moments2parmsE.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.moments2parmsE.Location = New System.Drawing.Point(16, 280)
        Me.moments2parmsE.Name = "moments2parmsE"
        Me.moments2parmsE.Size = New System.Drawing.Size(40, 48)
        Me.moments2parmsE.TabIndex = 31
        Me.moments2parmsE.TabStop = False
        Me.moments2parmsE.Text = "(a,b) <-> (m,s)"
        Me.moments2parmsE.Visible = False
        '
        'lblBelowDetectionProbEalpha
        '
        Me.lblBelowDetectionProbEalpha.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblBelowDetectionProbEalpha.Location = New System.Drawing.Point(112, 272)
        Me.lblBelowDetectionProbEalpha.Name = "lblBelowDetectionProbEalpha"
        Me.lblBelowDetectionProbEalpha.Size = New System.Drawing.Size(56, 16)
        Me.lblBelowDetectionProbEalpha.TabIndex = 29
        Me.lblBelowDetectionProbEalpha.Text = "a"
        Me.lblBelowDetectionProbEalpha.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblBelowDetectionProbEalpha.Visible = False
        '
        'p0Ebeta
        '
        Me.p0Ebeta.Location = New System.Drawing.Point(192, 288)
        Me.p0Ebeta.Name = "p0Ebeta"
        Me.p0Ebeta.TabIndex = 8
        Me.p0Ebeta.Text = ""
        Me.p0Ebeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.p0Ebeta.Visible = False
        '
        'p0Ealpha
        '
        Me.p0Ealpha.Location = New System.Drawing.Point(72, 288)
        Me.p0Ealpha.Name = "p0Ealpha"
        Me.p0Ealpha.TabIndex = 7
        Me.p0Ealpha.Text = ""
        Me.p0Ealpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.p0Ealpha.Visible = False
        '
        'lblBelowDetectionProbEbeta
        '
        Me.lblBelowDetectionProbEbeta.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblBelowDetectionProbEbeta.Location = New System.Drawing.Point(216, 272)
        Me.lblBelowDetectionProbEbeta.Name = "lblBelowDetectionProbEbeta"
        Me.lblBelowDetectionProbEbeta.Size = New System.Drawing.Size(72, 16)
        Me.lblBelowDetectionProbEbeta.TabIndex = 30
        Me.lblBelowDetectionProbEbeta.Text = "b"
        Me.lblBelowDetectionProbEbeta.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblBelowDetectionProbEbeta.Visible = False
        '
        'sdbetweenEL
        '
        Me.sdbetweenEL.Location = New System.Drawing.Point(74, 136)
        Me.sdbetweenEL.Name = "sdbetweenEL"
        Me.sdbetweenEL.TabIndex = 3
        Me.sdbetweenEL.Text = ""
        Me.sdbetweenEL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSDBetweenE
        '
        Me.lblSDBetweenE.Location = New System.Drawing.Point(18, 136)
        Me.lblSDBetweenE.Name = "lblSDBetweenE"
        Me.lblSDBetweenE.Size = New System.Drawing.Size(70, 32)
        Me.lblSDBetweenE.TabIndex = 20
        Me.lblSDBetweenE.Text = "SD between"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(192, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 16)
        Me.Label34.TabIndex = 25
        Me.Label34.Text = "s.d."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(72, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 16)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "mean"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblIndividualMeansVariationE
        '
        Me.lblIndividualMeansVariationE.Location = New System.Drawing.Point(16, 104)
        Me.lblIndividualMeansVariationE.Name = "lblIndividualMeansVariationE"
        Me.lblIndividualMeansVariationE.Size = New System.Drawing.Size(288, 16)
        Me.lblIndividualMeansVariationE.TabIndex = 1
        Me.lblIndividualMeansVariationE.Text = "Variation of individual means around population mean"
        '
        'sdbetweenEU
        '
        Me.sdbetweenEU.Location = New System.Drawing.Point(194, 136)
        Me.sdbetweenEU.Name = "sdbetweenEU"
        Me.sdbetweenEU.TabIndex = 4
        Me.sdbetweenEU.Text = ""
        Me.sdbetweenEU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(218, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 23)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "upper limit"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(98, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 23)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "lower limit"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblSDWithinE
        '
        Me.lblSDWithinE.Location = New System.Drawing.Point(16, 216)
        Me.lblSDWithinE.Name = "lblSDWithinE"
        Me.lblSDWithinE.Size = New System.Drawing.Size(48, 32)
        Me.lblSDWithinE.TabIndex = 15
        Me.lblSDWithinE.Text = "SD within"
        '
        'sdwithinEU
        '
        Me.sdwithinEU.Location = New System.Drawing.Point(192, 216)
        Me.sdwithinEU.Name = "sdwithinEU"
        Me.sdwithinEU.TabIndex = 6
        Me.sdwithinEU.Text = ""
        Me.sdwithinEU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sdwithinEL
        '
        Me.sdwithinEL.Location = New System.Drawing.Point(72, 216)
        Me.sdwithinEL.Name = "sdwithinEL"
        Me.sdwithinEL.TabIndex = 5
        Me.sdwithinEL.Text = ""
        Me.sdwithinEL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSDWithinULE
        '
        Me.lblSDWithinULE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDWithinULE.Location = New System.Drawing.Point(216, 192)
        Me.lblSDWithinULE.Name = "lblSDWithinULE"
        Me.lblSDWithinULE.Size = New System.Drawing.Size(72, 23)
        Me.lblSDWithinULE.TabIndex = 16
        Me.lblSDWithinULE.Text = "upper limit"
        Me.lblSDWithinULE.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 32)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "SD between"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(192, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(72, 136)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 7
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label7.Location = New System.Drawing.Point(240, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "s"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label6.Location = New System.Drawing.Point(120, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 23)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "m"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'popsdE
        '
        Me.popsdE.Location = New System.Drawing.Point(192, 64)
        Me.popsdE.Name = "popsdE"
        Me.popsdE.TabIndex = 2
        Me.popsdE.Text = ""
        Me.popsdE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'popmeanE
        '
        Me.popmeanE.Location = New System.Drawing.Point(72, 64)
        Me.popmeanE.Name = "popmeanE"
        Me.popmeanE.TabIndex = 1
        Me.popmeanE.Text = ""
        Me.popmeanE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 32)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Population mean"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(216, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 23)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "upper limit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(96, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 23)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "lower limit"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblIndividualVariationE
        '
        Me.lblIndividualVariationE.Location = New System.Drawing.Point(16, 184)
        Me.lblIndividualVariationE.Name = "lblIndividualVariationE"
        Me.lblIndividualVariationE.Size = New System.Drawing.Size(288, 16)
        Me.lblIndividualVariationE.TabIndex = 2
        Me.lblIndividualVariationE.Text = "Individual variation"
        '
        'lblSDWithinLLE
        '
        Me.lblSDWithinLLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDWithinLLE.Location = New System.Drawing.Point(112, 192)
        Me.lblSDWithinLLE.Name = "lblSDWithinLLE"
        Me.lblSDWithinLLE.Size = New System.Drawing.Size(56, 23)
        Me.lblSDWithinLLE.TabIndex = 14
        Me.lblSDWithinLLE.Text = "lower limit"
        Me.lblSDWithinLLE.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblBelowDetectionProbE
        '
        Me.lblBelowDetectionProbE.Location = New System.Drawing.Point(16, 256)
        Me.lblBelowDetectionProbE.Name = "lblBelowDetectionProbE"
        Me.lblBelowDetectionProbE.Size = New System.Drawing.Size(232, 16)
        Me.lblBelowDetectionProbE.TabIndex = 26
        Me.lblBelowDetectionProbE.Text = "Below-Detection Probability "
        Me.lblBelowDetectionProbE.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.NextTestDescription)
        Me.Panel1.Controls.Add(Me.lblOtherTests)
        Me.Panel1.Controls.Add(Me.lblThisTest)
        Me.Panel1.Controls.Add(Me.listboxOtherTests)
        Me.Panel1.Controls.Add(Me.listboxThisTest)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CurrentTestLabel)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(696, 656)
        Me.Panel1.TabIndex = 9
        '
        'NextTestDescription
        '
        Me.NextTestDescription.BackColor = System.Drawing.Color.Gold
        Me.NextTestDescription.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextTestDescription.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NextTestDescription.Location = New System.Drawing.Point(472, 464)
        Me.NextTestDescription.Name = "NextTestDescription"
        Me.NextTestDescription.Size = New System.Drawing.Size(200, 24)
        Me.NextTestDescription.TabIndex = 21
        Me.NextTestDescription.Text = "Next test description >"
        '
        'lblOtherTests
        '
        Me.lblOtherTests.Location = New System.Drawing.Point(360, 520)
        Me.lblOtherTests.Name = "lblOtherTests"
        Me.lblOtherTests.Size = New System.Drawing.Size(312, 23)
        Me.lblOtherTests.TabIndex = 21
        Me.lblOtherTests.Text = "Priors previously used for other tests"
        '
        'lblThisTest
        '
        Me.lblThisTest.Location = New System.Drawing.Point(24, 520)
        Me.lblThisTest.Name = "lblThisTest"
        Me.lblThisTest.Size = New System.Drawing.Size(312, 23)
        Me.lblThisTest.TabIndex = 20
        Me.lblThisTest.Text = "Priors previously used for this test"
        '
        'listboxOtherTests
        '
        Me.listboxOtherTests.ItemHeight = 16
        Me.listboxOtherTests.Location = New System.Drawing.Point(360, 544)
        Me.listboxOtherTests.Name = "listboxOtherTests"
        Me.listboxOtherTests.Size = New System.Drawing.Size(312, 68)
        Me.listboxOtherTests.TabIndex = 19
        Me.listboxOtherTests.TabStop = False
        '
        'listboxThisTest
        '
        Me.listboxThisTest.ItemHeight = 16
        Me.listboxThisTest.Location = New System.Drawing.Point(24, 544)
        Me.listboxThisTest.Name = "listboxThisTest"
        Me.listboxThisTest.Size = New System.Drawing.Size(312, 68)
        Me.listboxThisTest.TabIndex = 18
        Me.listboxThisTest.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox2.Controls.Add(Me.moments2parmsU)
        Me.GroupBox2.Controls.Add(Me.lblBelowDetectionProbUalpha)
        Me.GroupBox2.Controls.Add(Me.p0Ubeta)
        Me.GroupBox2.Controls.Add(Me.p0Ualpha)
        Me.GroupBox2.Controls.Add(Me.lblBelowDetectionProbUbeta)
        Me.GroupBox2.Controls.Add(Me.lblBelowDetectionProbU)
        Me.GroupBox2.Controls.Add(Me.sdbetweenUL)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.lblIndividualMeansVariationU)
        Me.GroupBox2.Controls.Add(Me.lblSDBetweenU)
        Me.GroupBox2.Controls.Add(Me.sdbetweenUU)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.lblSDWithinU)
        Me.GroupBox2.Controls.Add(Me.sdwithinUU)
        Me.GroupBox2.Controls.Add(Me.sdwithinUL)
        Me.GroupBox2.Controls.Add(Me.lblSDWithinULU)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.popsdU)
        Me.GroupBox2.Controls.Add(Me.popmeanU)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.lblIndividualVariationU)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.lblSDWithinLLU)
        Me.GroupBox2.Location = New System.Drawing.Point(360, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 344)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Unxposed"
        '
        'moments2parmsU
        '
        Me.moments2parmsU.BackColor = System.Drawing.Color.Gold
        Me.moments2parmsU.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.moments2parmsU.Location = New System.Drawing.Point(16, 280)
        Me.moments2parmsU.Name = "moments2parmsU"
        Me.moments2parmsU.Size = New System.Drawing.Size(40, 48)
        Me.moments2parmsU.TabIndex = 36
        Me.moments2parmsU.TabStop = False
        Me.moments2parmsU.Text = "(a,b) <-> (m,s)"
        Me.moments2parmsU.Visible = False
        '
        'lblBelowDetectionProbUalpha
        '
        Me.lblBelowDetectionProbUalpha.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblBelowDetectionProbUalpha.Location = New System.Drawing.Point(114, 272)
        Me.lblBelowDetectionProbUalpha.Name = "lblBelowDetectionProbUalpha"
        Me.lblBelowDetectionProbUalpha.Size = New System.Drawing.Size(56, 16)
        Me.lblBelowDetectionProbUalpha.TabIndex = 34
        Me.lblBelowDetectionProbUalpha.Text = "a"
        Me.lblBelowDetectionProbUalpha.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblBelowDetectionProbUalpha.Visible = False
        '
        'p0Ubeta
        '
        Me.p0Ubeta.Location = New System.Drawing.Point(192, 288)
        Me.p0Ubeta.Name = "p0Ubeta"
        Me.p0Ubeta.TabIndex = 16
        Me.p0Ubeta.Text = ""
        Me.p0Ubeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.p0Ubeta.Visible = False
        '
        'p0Ualpha
        '
        Me.p0Ualpha.Location = New System.Drawing.Point(72, 288)
        Me.p0Ualpha.Name = "p0Ualpha"
        Me.p0Ualpha.TabIndex = 15
        Me.p0Ualpha.Text = ""
        Me.p0Ualpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.p0Ualpha.Visible = False
        '
        'lblBelowDetectionProbUbeta
        '
        Me.lblBelowDetectionProbUbeta.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblBelowDetectionProbUbeta.Location = New System.Drawing.Point(218, 272)
        Me.lblBelowDetectionProbUbeta.Name = "lblBelowDetectionProbUbeta"
        Me.lblBelowDetectionProbUbeta.Size = New System.Drawing.Size(72, 16)
        Me.lblBelowDetectionProbUbeta.TabIndex = 35
        Me.lblBelowDetectionProbUbeta.Text = "b"
        Me.lblBelowDetectionProbUbeta.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblBelowDetectionProbUbeta.Visible = False
        '
        'lblBelowDetectionProbU
        '
        Me.lblBelowDetectionProbU.Location = New System.Drawing.Point(18, 256)
        Me.lblBelowDetectionProbU.Name = "lblBelowDetectionProbU"
        Me.lblBelowDetectionProbU.Size = New System.Drawing.Size(232, 16)
        Me.lblBelowDetectionProbU.TabIndex = 31
        Me.lblBelowDetectionProbU.Text = "Below-Detection Probability "
        Me.lblBelowDetectionProbU.Visible = False
        '
        'sdbetweenUL
        '
        Me.sdbetweenUL.Location = New System.Drawing.Point(74, 136)
        Me.sdbetweenUL.Name = "sdbetweenUL"
        Me.sdbetweenUL.TabIndex = 11
        Me.sdbetweenUL.Text = ""
        Me.sdbetweenUL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(192, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 16)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "s.d."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblIndividualMeansVariationU
        '
        Me.lblIndividualMeansVariationU.Location = New System.Drawing.Point(16, 104)
        Me.lblIndividualMeansVariationU.Name = "lblIndividualMeansVariationU"
        Me.lblIndividualMeansVariationU.Size = New System.Drawing.Size(288, 16)
        Me.lblIndividualMeansVariationU.TabIndex = 1
        Me.lblIndividualMeansVariationU.Text = "Variation of individual means around population mean"
        '
        'lblSDBetweenU
        '
        Me.lblSDBetweenU.Location = New System.Drawing.Point(18, 136)
        Me.lblSDBetweenU.Name = "lblSDBetweenU"
        Me.lblSDBetweenU.Size = New System.Drawing.Size(70, 32)
        Me.lblSDBetweenU.TabIndex = 20
        Me.lblSDBetweenU.Text = "SD between"
        '
        'sdbetweenUU
        '
        Me.sdbetweenUU.Location = New System.Drawing.Point(194, 136)
        Me.sdbetweenUU.Name = "sdbetweenUU"
        Me.sdbetweenUU.TabIndex = 12
        Me.sdbetweenUU.Text = ""
        Me.sdbetweenUU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(218, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 23)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "upper limit"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(98, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 23)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "lower limit"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblSDWithinU
        '
        Me.lblSDWithinU.Location = New System.Drawing.Point(16, 216)
        Me.lblSDWithinU.Name = "lblSDWithinU"
        Me.lblSDWithinU.Size = New System.Drawing.Size(48, 32)
        Me.lblSDWithinU.TabIndex = 15
        Me.lblSDWithinU.Text = "SD within"
        '
        'sdwithinUU
        '
        Me.sdwithinUU.Location = New System.Drawing.Point(192, 216)
        Me.sdwithinUU.Name = "sdwithinUU"
        Me.sdwithinUU.TabIndex = 14
        Me.sdwithinUU.Text = ""
        Me.sdwithinUU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sdwithinUL
        '
        Me.sdwithinUL.Location = New System.Drawing.Point(72, 216)
        Me.sdwithinUL.Name = "sdwithinUL"
        Me.sdwithinUL.TabIndex = 13
        Me.sdwithinUL.Text = ""
        Me.sdwithinUL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSDWithinULU
        '
        Me.lblSDWithinULU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDWithinULU.Location = New System.Drawing.Point(216, 192)
        Me.lblSDWithinULU.Name = "lblSDWithinULU"
        Me.lblSDWithinULU.Size = New System.Drawing.Size(72, 23)
        Me.lblSDWithinULU.TabIndex = 16
        Me.lblSDWithinULU.Text = "upper limit"
        Me.lblSDWithinULU.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 32)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "SD between"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(192, 136)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.TabIndex = 8
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(72, 136)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.TabIndex = 7
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label24.Location = New System.Drawing.Point(240, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 23)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "s"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label25.Location = New System.Drawing.Point(120, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 23)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "m"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'popsdU
        '
        Me.popsdU.Location = New System.Drawing.Point(192, 64)
        Me.popsdU.Name = "popsdU"
        Me.popsdU.TabIndex = 10
        Me.popsdU.Text = ""
        Me.popsdU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'popmeanU
        '
        Me.popmeanU.Location = New System.Drawing.Point(72, 64)
        Me.popmeanU.Name = "popmeanU"
        Me.popmeanU.TabIndex = 9
        Me.popmeanU.Text = ""
        Me.popmeanU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(216, 112)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 23)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "upper limit"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(96, 112)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 23)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "lower limit"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblIndividualVariationU
        '
        Me.lblIndividualVariationU.Location = New System.Drawing.Point(16, 184)
        Me.lblIndividualVariationU.Name = "lblIndividualVariationU"
        Me.lblIndividualVariationU.Size = New System.Drawing.Size(288, 16)
        Me.lblIndividualVariationU.TabIndex = 2
        Me.lblIndividualVariationU.Text = "Individual variation"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(72, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 16)
        Me.Label32.TabIndex = 23
        Me.Label32.Text = "mean"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 40)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Population mean"
        '
        'lblSDWithinLLU
        '
        Me.lblSDWithinLLU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDWithinLLU.Location = New System.Drawing.Point(112, 192)
        Me.lblSDWithinLLU.Name = "lblSDWithinLLU"
        Me.lblSDWithinLLU.Size = New System.Drawing.Size(56, 23)
        Me.lblSDWithinLLU.TabIndex = 14
        Me.lblSDWithinLLU.Text = "lower limit"
        Me.lblSDWithinLLU.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(360, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Test label"
        '
        'CurrentTestLabel
        '
        Me.CurrentTestLabel.Location = New System.Drawing.Point(360, 400)
        Me.CurrentTestLabel.Name = "CurrentTestLabel"
        Me.CurrentTestLabel.Size = New System.Drawing.Size(312, 22)
        Me.CurrentTestLabel.TabIndex = 20
        Me.CurrentTestLabel.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DetectionLimit)
        Me.GroupBox3.Controls.Add(Me.DetectionLimitScale)
        Me.GroupBox3.Controls.Add(Me.lbl)
        Me.GroupBox3.Controls.Add(Me.NoDetectionLimit)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 392)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(312, 96)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Detection limit"
        '
        'DetectionLimit
        '
        Me.DetectionLimit.Location = New System.Drawing.Point(112, 24)
        Me.DetectionLimit.Name = "DetectionLimit"
        Me.DetectionLimit.Size = New System.Drawing.Size(72, 22)
        Me.DetectionLimit.TabIndex = 17
        Me.DetectionLimit.Text = ""
        Me.DetectionLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetectionLimitScale
        '
        Me.DetectionLimitScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetectionLimitScale.Items.AddRange(New Object() {"in original scale", "in log scale"})
        Me.DetectionLimitScale.Location = New System.Drawing.Point(184, 24)
        Me.DetectionLimitScale.Name = "DetectionLimitScale"
        Me.DetectionLimitScale.Size = New System.Drawing.Size(120, 24)
        Me.DetectionLimitScale.TabIndex = 18
        '
        'lbl
        '
        Me.lbl.Location = New System.Drawing.Point(8, 24)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(112, 32)
        Me.lbl.TabIndex = 16
        Me.lbl.Text = "Detection limit is:"
        '
        'NoDetectionLimit
        '
        Me.NoDetectionLimit.Location = New System.Drawing.Point(16, 56)
        Me.NoDetectionLimit.Name = "NoDetectionLimit"
        Me.NoDetectionLimit.Size = New System.Drawing.Size(256, 24)
        Me.NoDetectionLimit.TabIndex = 19
        Me.NoDetectionLimit.Text = "This test doesn't have a detection limit."
        '
        'testname0
        '
        Me.testname0.BackColor = System.Drawing.Color.Moccasin
        Me.testname0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname0.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname0.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname0.Location = New System.Drawing.Point(752, 168)
        Me.testname0.Name = "testname0"
        Me.testname0.Size = New System.Drawing.Size(264, 40)
        Me.testname0.TabIndex = 17
        Me.testname0.Text = "Test Name"
        Me.testname0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname0.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(40, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(712, 32)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Please describe the prior distribution/knowledge each of the test scores used in t" & _
            "his analysis in both the Exposed and Unexposed populations"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gold
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(32, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(728, 728)
        Me.Panel2.TabIndex = 13
        '
        'testname1
        '
        Me.testname1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname1.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname1.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname1.Location = New System.Drawing.Point(752, 208)
        Me.testname1.Name = "testname1"
        Me.testname1.Size = New System.Drawing.Size(264, 40)
        Me.testname1.TabIndex = 18
        Me.testname1.Text = "Test Name"
        Me.testname1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname1.Visible = False
        '
        'testname2
        '
        Me.testname2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname2.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname2.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname2.Location = New System.Drawing.Point(752, 248)
        Me.testname2.Name = "testname2"
        Me.testname2.Size = New System.Drawing.Size(264, 40)
        Me.testname2.TabIndex = 19
        Me.testname2.Text = "Test Name"
        Me.testname2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname2.Visible = False
        '
        'testname5
        '
        Me.testname5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname5.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname5.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname5.Location = New System.Drawing.Point(752, 368)
        Me.testname5.Name = "testname5"
        Me.testname5.Size = New System.Drawing.Size(264, 40)
        Me.testname5.TabIndex = 22
        Me.testname5.Text = "Test Name"
        Me.testname5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname5.Visible = False
        '
        'testname4
        '
        Me.testname4.BackColor = System.Drawing.Color.Moccasin
        Me.testname4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname4.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname4.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname4.Location = New System.Drawing.Point(752, 328)
        Me.testname4.Name = "testname4"
        Me.testname4.Size = New System.Drawing.Size(264, 40)
        Me.testname4.TabIndex = 21
        Me.testname4.Text = "Test Name"
        Me.testname4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname4.Visible = False
        '
        'testname3
        '
        Me.testname3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname3.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname3.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname3.Location = New System.Drawing.Point(752, 288)
        Me.testname3.Name = "testname3"
        Me.testname3.Size = New System.Drawing.Size(264, 40)
        Me.testname3.TabIndex = 20
        Me.testname3.Text = "Test Name"
        Me.testname3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname3.Visible = False
        '
        'testname8
        '
        Me.testname8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname8.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname8.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname8.Location = New System.Drawing.Point(752, 488)
        Me.testname8.Name = "testname8"
        Me.testname8.Size = New System.Drawing.Size(264, 40)
        Me.testname8.TabIndex = 25
        Me.testname8.Text = "Test Name"
        Me.testname8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname8.Visible = False
        '
        'testname7
        '
        Me.testname7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname7.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname7.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname7.Location = New System.Drawing.Point(752, 448)
        Me.testname7.Name = "testname7"
        Me.testname7.Size = New System.Drawing.Size(264, 40)
        Me.testname7.TabIndex = 24
        Me.testname7.Text = "Test Name"
        Me.testname7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname7.Visible = False
        '
        'testname6
        '
        Me.testname6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname6.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname6.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname6.Location = New System.Drawing.Point(752, 408)
        Me.testname6.Name = "testname6"
        Me.testname6.Size = New System.Drawing.Size(264, 40)
        Me.testname6.TabIndex = 23
        Me.testname6.Text = "Test Name"
        Me.testname6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname6.Visible = False
        '
        'testname9
        '
        Me.testname9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname9.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname9.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname9.Location = New System.Drawing.Point(752, 528)
        Me.testname9.Name = "testname9"
        Me.testname9.Size = New System.Drawing.Size(264, 40)
        Me.testname9.TabIndex = 26
        Me.testname9.Text = "Test Name"
        Me.testname9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname9.Visible = False
        '
        'ok
        '
        Me.ok.BackColor = System.Drawing.Color.DarkGreen
        Me.ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ok.Location = New System.Drawing.Point(784, 80)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(232, 56)
        Me.ok.TabIndex = 22
        Me.ok.Text = "Next >>"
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Moccasin
        Me.Panel3.Controls.Add(Me.ok)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.testname2)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.testname0)
        Me.Panel3.Controls.Add(Me.testname1)
        Me.Panel3.Controls.Add(Me.testname3)
        Me.Panel3.Controls.Add(Me.testname7)
        Me.Panel3.Controls.Add(Me.testname6)
        Me.Panel3.Controls.Add(Me.testname9)
        Me.Panel3.Controls.Add(Me.testname4)
        Me.Panel3.Controls.Add(Me.testname8)
        Me.Panel3.Controls.Add(Me.testname5)
        Me.Panel3.Location = New System.Drawing.Point(56, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1072, 848)
        Me.Panel3.TabIndex = 27
        '
        'PriorDistrns
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1208, 1001)
        Me.Controls.Add(Me.Panel3)
        Me.Menu = Me.MainMenu1
        Me.Name = "PriorDistrns"
        Me.Text = "Prior distribution on different tests used"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
