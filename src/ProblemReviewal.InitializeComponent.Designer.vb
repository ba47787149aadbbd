Partial Class ProblemReviewal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblSD4VariablesWithGlobalMean = New System.Windows.Forms.Label
        Me.lblSymbol4SDExplanation = New System.Windows.Forms.Label
        Me.lblSymbol4SD = New System.Windows.Forms.Label
        Me.ok = New System.Windows.Forms.Button
        Me.HigherMean9InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean9InExposed = New System.Windows.Forms.Label
        Me.HigherMean8InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean8InExposed = New System.Windows.Forms.Label
        Me.HigherMean7InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean7InExposed = New System.Windows.Forms.Label
        Me.HigherMean6InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean6InExposed = New System.Windows.Forms.Label
        Me.HigherMean5InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean5InExposed = New System.Windows.Forms.Label
        Me.HigherMean4InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean4InExposed = New System.Windows.Forms.Label
        Me.HigherMean3InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean3InExposed = New System.Windows.Forms.Label
        Me.HigherMean2InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean2InExposed = New System.Windows.Forms.Label
        Me.HigherMean1InUnexposed = New System.Windows.Forms.Label
        Me.HigherMean1InExposed = New System.Windows.Forms.Label
        Me.HigherMean0InUnexposed = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.DetectionLimit9 = New System.Windows.Forms.Label
        Me.DetectionLimit8 = New System.Windows.Forms.Label
        Me.DetectionLimit7 = New System.Windows.Forms.Label
        Me.DetectionLimit6 = New System.Windows.Forms.Label
        Me.DetectionLimit5 = New System.Windows.Forms.Label
        Me.DetectionLimit4 = New System.Windows.Forms.Label
        Me.DetectionLimit3 = New System.Windows.Forms.Label
        Me.DetectionLimit2 = New System.Windows.Forms.Label
        Me.DetectionLimit1 = New System.Windows.Forms.Label
        Me.DetectionLimit0 = New System.Windows.Forms.Label
        Me.betaU9 = New System.Windows.Forms.Label
        Me.betaU8 = New System.Windows.Forms.Label
        Me.betaU7 = New System.Windows.Forms.Label
        Me.betaU6 = New System.Windows.Forms.Label
        Me.betaU5 = New System.Windows.Forms.Label
        Me.betaU4 = New System.Windows.Forms.Label
        Me.betaU3 = New System.Windows.Forms.Label
        Me.betaU2 = New System.Windows.Forms.Label
        Me.betaU1 = New System.Windows.Forms.Label
        Me.betaU0 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU9 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE9 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU8 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE8 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU7 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE7 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU6 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE6 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU5 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE5 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU4 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE4 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU3 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE3 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU2 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE2 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU1 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE1 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitU0 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitInitE0 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU9 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU8 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU7 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU6 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU5 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU4 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU3 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU2 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU1 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE9 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE8 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE7 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE6 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE5 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE4 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE3 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE2 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE1 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.SDWithinInitU9 = New System.Windows.Forms.Label
        Me.SDWithinInitE9 = New System.Windows.Forms.Label
        Me.SDWithinInitU8 = New System.Windows.Forms.Label
        Me.SDWithinInitE8 = New System.Windows.Forms.Label
        Me.SDWithinInitU7 = New System.Windows.Forms.Label
        Me.SDWithinInitE7 = New System.Windows.Forms.Label
        Me.SDWithinInitU6 = New System.Windows.Forms.Label
        Me.SDWithinInitE6 = New System.Windows.Forms.Label
        Me.SDWithinInitU5 = New System.Windows.Forms.Label
        Me.SDWithinInitE5 = New System.Windows.Forms.Label
        Me.SDWithinInitU4 = New System.Windows.Forms.Label
        Me.SDWithinInitE4 = New System.Windows.Forms.Label
        Me.SDWithinInitU3 = New System.Windows.Forms.Label
        Me.SDWithinInitE3 = New System.Windows.Forms.Label
        Me.SDWithinInitU2 = New System.Windows.Forms.Label
        Me.SDWithinInitE2 = New System.Windows.Forms.Label
        Me.SDWithinInitU1 = New System.Windows.Forms.Label
        Me.SDWithinInitE1 = New System.Windows.Forms.Label
        Me.SDWithinInitU0 = New System.Windows.Forms.Label
        Me.sepVBar3 = New System.Windows.Forms.Panel
        Me.SDWithinInitE0 = New System.Windows.Forms.Label
        Me.lblSDWithinInits = New System.Windows.Forms.Label
        Me.SDWithinPriorU9 = New System.Windows.Forms.Label
        Me.SDWithinPriorU8 = New System.Windows.Forms.Label
        Me.SDWithinPriorU7 = New System.Windows.Forms.Label
        Me.SDWithinPriorU6 = New System.Windows.Forms.Label
        Me.SDWithinPriorU5 = New System.Windows.Forms.Label
        Me.SDWithinPriorU4 = New System.Windows.Forms.Label
        Me.SDWithinPriorU3 = New System.Windows.Forms.Label
        Me.SDWithinPriorU2 = New System.Windows.Forms.Label
        Me.SDWithinPriorU1 = New System.Windows.Forms.Label
        Me.SDWithinPriorU0 = New System.Windows.Forms.Label
        Me.SDWithinPriorE9 = New System.Windows.Forms.Label
        Me.SDWithinPriorE8 = New System.Windows.Forms.Label
        Me.SDWithinPriorE7 = New System.Windows.Forms.Label
        Me.SDWithinPriorE6 = New System.Windows.Forms.Label
        Me.SDWithinPriorE5 = New System.Windows.Forms.Label
        Me.SDWithinPriorE4 = New System.Windows.Forms.Label
        Me.SDWithinPriorE3 = New System.Windows.Forms.Label
        Me.SDWithinPriorE2 = New System.Windows.Forms.Label
        Me.SDWithinPriorE1 = New System.Windows.Forms.Label
        Me.SDWithinPriorE0 = New System.Windows.Forms.Label
        Me.lblSDWithinPriorDistrn = New System.Windows.Forms.Label
        Me.lblSDWithin = New System.Windows.Forms.Label
        Me.SDBetweenInitU9 = New System.Windows.Forms.Label
        Me.SDBetweenInitE9 = New System.Windows.Forms.Label
        Me.SDBetweenInitU8 = New System.Windows.Forms.Label
        Me.SDBetweenInitE8 = New System.Windows.Forms.Label
        Me.SDBetweenInitU7 = New System.Windows.Forms.Label
        Me.SDBetweenInitE7 = New System.Windows.Forms.Label
        Me.SDBetweenInitU6 = New System.Windows.Forms.Label
        Me.SDBetweenInitE6 = New System.Windows.Forms.Label
        Me.SDBetweenInitU5 = New System.Windows.Forms.Label
        Me.SDBetweenInitE5 = New System.Windows.Forms.Label
        Me.SDBetweenInitU4 = New System.Windows.Forms.Label
        Me.SDBetweenInitE4 = New System.Windows.Forms.Label
        Me.SDBetweenInitU3 = New System.Windows.Forms.Label
        Me.SDBetweenInitE3 = New System.Windows.Forms.Label
        Me.SDBetweenInitU2 = New System.Windows.Forms.Label
        Me.SDBetweenInitE2 = New System.Windows.Forms.Label
        Me.SDBetweenInitU1 = New System.Windows.Forms.Label
        Me.SDBetweenInitE1 = New System.Windows.Forms.Label
        Me.SDBetweenInitU0 = New System.Windows.Forms.Label
        Me.sepVBarSDWithin = New System.Windows.Forms.Panel
        Me.SDBetweenInitE0 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU9 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU8 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU7 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU6 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU5 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU4 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU3 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU2 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU1 = New System.Windows.Forms.Label
        Me.SDBetweenPriorU0 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE9 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE8 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE7 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE6 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE5 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE4 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE3 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE2 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE1 = New System.Windows.Forms.Label
        Me.SDBetweenPriorE0 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lblSDBetween = New System.Windows.Forms.Label
        Me.PopMeanInitU9 = New System.Windows.Forms.Label
        Me.PopMeanInitE9 = New System.Windows.Forms.Label
        Me.PopMeanInitU8 = New System.Windows.Forms.Label
        Me.PopMeanInitE8 = New System.Windows.Forms.Label
        Me.PopMeanInitU7 = New System.Windows.Forms.Label
        Me.PopMeanInitE7 = New System.Windows.Forms.Label
        Me.PopMeanInitU6 = New System.Windows.Forms.Label
        Me.PopMeanInitE6 = New System.Windows.Forms.Label
        Me.PopMeanInitU5 = New System.Windows.Forms.Label
        Me.PopMeanInitE5 = New System.Windows.Forms.Label
        Me.PopMeanInitU4 = New System.Windows.Forms.Label
        Me.PopMeanInitE4 = New System.Windows.Forms.Label
        Me.PopMeanInitU3 = New System.Windows.Forms.Label
        Me.PopMeanInitE3 = New System.Windows.Forms.Label
        Me.PopMeanInitU2 = New System.Windows.Forms.Label
        Me.PopMeanInitE2 = New System.Windows.Forms.Label
        Me.PopMeanInitU1 = New System.Windows.Forms.Label
        Me.PopMeanInitE1 = New System.Windows.Forms.Label
        Me.PopMeanInitU0 = New System.Windows.Forms.Label
        Me.sepVBar1 = New System.Windows.Forms.Panel
        Me.PopMeanInitE0 = New System.Windows.Forms.Label
        Me.PopMeanPriorU9 = New System.Windows.Forms.Label
        Me.unexposed9 = New System.Windows.Forms.Label
        Me.PopMeanPriorU8 = New System.Windows.Forms.Label
        Me.unexposed8 = New System.Windows.Forms.Label
        Me.PopMeanPriorU7 = New System.Windows.Forms.Label
        Me.unexposed7 = New System.Windows.Forms.Label
        Me.PopMeanPriorU6 = New System.Windows.Forms.Label
        Me.unexposed6 = New System.Windows.Forms.Label
        Me.PopMeanPriorU5 = New System.Windows.Forms.Label
        Me.unexposed5 = New System.Windows.Forms.Label
        Me.PopMeanPriorU4 = New System.Windows.Forms.Label
        Me.unexposed4 = New System.Windows.Forms.Label
        Me.PopMeanPriorU3 = New System.Windows.Forms.Label
        Me.unexposed3 = New System.Windows.Forms.Label
        Me.PopMeanPriorU2 = New System.Windows.Forms.Label
        Me.unexposed2 = New System.Windows.Forms.Label
        Me.exposed2 = New System.Windows.Forms.Label
        Me.exposed1 = New System.Windows.Forms.Label
        Me.exposed5 = New System.Windows.Forms.Label
        Me.exposed8 = New System.Windows.Forms.Label
        Me.exposed9 = New System.Windows.Forms.Label
        Me.exposed6 = New System.Windows.Forms.Label
        Me.exposed7 = New System.Windows.Forms.Label
        Me.exposed4 = New System.Windows.Forms.Label
        Me.exposed3 = New System.Windows.Forms.Label
        Me.PopMeanPriorU1 = New System.Windows.Forms.Label
        Me.unexposed1 = New System.Windows.Forms.Label
        Me.PopMeanPriorU0 = New System.Windows.Forms.Label
        Me.unexposed0 = New System.Windows.Forms.Label
        Me.exposed0 = New System.Windows.Forms.Label
        Me.PopMeanPriorE9 = New System.Windows.Forms.Label
        Me.PopMeanPriorE8 = New System.Windows.Forms.Label
        Me.PopMeanPriorE7 = New System.Windows.Forms.Label
        Me.PopMeanPriorE6 = New System.Windows.Forms.Label
        Me.PopMeanPriorE5 = New System.Windows.Forms.Label
        Me.PopMeanPriorE4 = New System.Windows.Forms.Label
        Me.PopMeanPriorE3 = New System.Windows.Forms.Label
        Me.PopMeanPriorE2 = New System.Windows.Forms.Label
        Me.PopMeanPriorE1 = New System.Windows.Forms.Label
        Me.sepVBar0 = New System.Windows.Forms.Panel
        Me.PopMeanPriorE0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.testname7 = New System.Windows.Forms.Label
        Me.testname6 = New System.Windows.Forms.Label
        Me.testname5 = New System.Windows.Forms.Label
        Me.testname4 = New System.Windows.Forms.Label
        Me.testname3 = New System.Windows.Forms.Label
        Me.testname2 = New System.Windows.Forms.Label
        Me.testname1 = New System.Windows.Forms.Label
        Me.testname0 = New System.Windows.Forms.Label
        Me.testname9 = New System.Windows.Forms.Label
        Me.testname8 = New System.Windows.Forms.Label
        Me.betaE9 = New System.Windows.Forms.Label
        Me.betaE8 = New System.Windows.Forms.Label
        Me.betaE7 = New System.Windows.Forms.Label
        Me.betaE6 = New System.Windows.Forms.Label
        Me.betaE5 = New System.Windows.Forms.Label
        Me.betaE4 = New System.Windows.Forms.Label
        Me.betaE3 = New System.Windows.Forms.Label
        Me.betaE2 = New System.Windows.Forms.Label
        Me.betaE1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.HigherMean0InExposed = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorE0 = New System.Windows.Forms.Label
        Me.BelowDetectionLimitPriorU0 = New System.Windows.Forms.Label
        Me.betaE0 = New System.Windows.Forms.Label
        Me.ArrowPanel = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.df0 = New System.Windows.Forms.Label
        Me.df1 = New System.Windows.Forms.Label
        Me.df2 = New System.Windows.Forms.Label
        Me.dflnk0 = New System.Windows.Forms.LinkLabel
        Me.dflnk1 = New System.Windows.Forms.LinkLabel
        Me.dflnk2 = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PrevPrior = New System.Windows.Forms.Label
        Me.PrevInit = New System.Windows.Forms.Label
        Me.BurnIn = New System.Windows.Forms.Label
        Me.Gibbs = New System.Windows.Forms.Label
        Me.mainPanel = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.ArrowPanel.SuspendLayout()
        Me.mainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lblSD4VariablesWithGlobalMean)
        Me.Panel1.Controls.Add(Me.lblSymbol4SDExplanation)
        Me.Panel1.Controls.Add(Me.lblSymbol4SD)
        Me.Panel1.Controls.Add(Me.ok)
        Me.Panel1.Controls.Add(Me.HigherMean9InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean9InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean8InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean8InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean7InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean7InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean6InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean6InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean5InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean5InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean4InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean4InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean3InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean3InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean2InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean2InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean1InUnexposed)
        Me.Panel1.Controls.Add(Me.HigherMean1InExposed)
        Me.Panel1.Controls.Add(Me.HigherMean0InUnexposed)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.DetectionLimit9)
        Me.Panel1.Controls.Add(Me.DetectionLimit8)
        Me.Panel1.Controls.Add(Me.DetectionLimit7)
        Me.Panel1.Controls.Add(Me.DetectionLimit6)
        Me.Panel1.Controls.Add(Me.DetectionLimit5)
        Me.Panel1.Controls.Add(Me.DetectionLimit4)
        Me.Panel1.Controls.Add(Me.DetectionLimit3)
        Me.Panel1.Controls.Add(Me.DetectionLimit2)
        Me.Panel1.Controls.Add(Me.DetectionLimit1)
        Me.Panel1.Controls.Add(Me.DetectionLimit0)
        Me.Panel1.Controls.Add(Me.betaU9)
        Me.Panel1.Controls.Add(Me.betaU8)
        Me.Panel1.Controls.Add(Me.betaU7)
        Me.Panel1.Controls.Add(Me.betaU6)
        Me.Panel1.Controls.Add(Me.betaU5)
        Me.Panel1.Controls.Add(Me.betaU4)
        Me.Panel1.Controls.Add(Me.betaU3)
        Me.Panel1.Controls.Add(Me.betaU2)
        Me.Panel1.Controls.Add(Me.betaU1)
        Me.Panel1.Controls.Add(Me.betaU0)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU9)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE9)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU8)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE8)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU7)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE7)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU6)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE6)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU5)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE5)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU4)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE4)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU3)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE3)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU2)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE2)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU1)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE1)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitU0)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitInitE0)
        Me.Panel1.Controls.Add(Me.Label129)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU9)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU8)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU7)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU6)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU5)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU4)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU3)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU2)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU1)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE9)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE8)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE7)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE6)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE5)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE4)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE3)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE2)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE1)
        Me.Panel1.Controls.Add(Me.Label150)
        Me.Panel1.Controls.Add(Me.Label151)
        Me.Panel1.Controls.Add(Me.SDWithinInitU9)
        Me.Panel1.Controls.Add(Me.SDWithinInitE9)
        Me.Panel1.Controls.Add(Me.SDWithinInitU8)
        Me.Panel1.Controls.Add(Me.SDWithinInitE8)
        Me.Panel1.Controls.Add(Me.SDWithinInitU7)
        Me.Panel1.Controls.Add(Me.SDWithinInitE7)
        Me.Panel1.Controls.Add(Me.SDWithinInitU6)
        Me.Panel1.Controls.Add(Me.SDWithinInitE6)
        Me.Panel1.Controls.Add(Me.SDWithinInitU5)
        Me.Panel1.Controls.Add(Me.SDWithinInitE5)
        Me.Panel1.Controls.Add(Me.SDWithinInitU4)
        Me.Panel1.Controls.Add(Me.SDWithinInitE4)
        Me.Panel1.Controls.Add(Me.SDWithinInitU3)
        Me.Panel1.Controls.Add(Me.SDWithinInitE3)
        Me.Panel1.Controls.Add(Me.SDWithinInitU2)
        Me.Panel1.Controls.Add(Me.SDWithinInitE2)
        Me.Panel1.Controls.Add(Me.SDWithinInitU1)
        Me.Panel1.Controls.Add(Me.SDWithinInitE1)
        Me.Panel1.Controls.Add(Me.SDWithinInitU0)
        Me.Panel1.Controls.Add(Me.sepVBar3)
        Me.Panel1.Controls.Add(Me.SDWithinInitE0)
        Me.Panel1.Controls.Add(Me.lblSDWithinInits)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU9)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU8)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU7)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU6)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU5)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU4)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU3)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU2)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU1)
        Me.Panel1.Controls.Add(Me.SDWithinPriorU0)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE9)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE8)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE7)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE6)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE5)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE4)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE3)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE2)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE1)
        Me.Panel1.Controls.Add(Me.SDWithinPriorE0)
        Me.Panel1.Controls.Add(Me.lblSDWithinPriorDistrn)
        Me.Panel1.Controls.Add(Me.lblSDWithin)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU9)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE9)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU8)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE8)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU7)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE7)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU6)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE6)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU5)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE5)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU4)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE4)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU3)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE3)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU2)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE2)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU1)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE1)
        Me.Panel1.Controls.Add(Me.SDBetweenInitU0)
        Me.Panel1.Controls.Add(Me.sepVBarSDWithin)
        Me.Panel1.Controls.Add(Me.SDBetweenInitE0)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU9)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU8)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU7)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU6)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU5)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU4)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU3)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU2)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU1)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorU0)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE9)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE8)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE7)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE6)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE5)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE4)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE3)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE2)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE1)
        Me.Panel1.Controls.Add(Me.SDBetweenPriorE0)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.lblSDBetween)
        Me.Panel1.Controls.Add(Me.PopMeanInitU9)
        Me.Panel1.Controls.Add(Me.PopMeanInitE9)
        Me.Panel1.Controls.Add(Me.PopMeanInitU8)
        Me.Panel1.Controls.Add(Me.PopMeanInitE8)
        Me.Panel1.Controls.Add(Me.PopMeanInitU7)
        Me.Panel1.Controls.Add(Me.PopMeanInitE7)
        Me.Panel1.Controls.Add(Me.PopMeanInitU6)
        Me.Panel1.Controls.Add(Me.PopMeanInitE6)
        Me.Panel1.Controls.Add(Me.PopMeanInitU5)
        Me.Panel1.Controls.Add(Me.PopMeanInitE5)
        Me.Panel1.Controls.Add(Me.PopMeanInitU4)
        Me.Panel1.Controls.Add(Me.PopMeanInitE4)
        Me.Panel1.Controls.Add(Me.PopMeanInitU3)
        Me.Panel1.Controls.Add(Me.PopMeanInitE3)
        Me.Panel1.Controls.Add(Me.PopMeanInitU2)
        Me.Panel1.Controls.Add(Me.PopMeanInitE2)
        Me.Panel1.Controls.Add(Me.PopMeanInitU1)
        Me.Panel1.Controls.Add(Me.PopMeanInitE1)
        Me.Panel1.Controls.Add(Me.PopMeanInitU0)
        Me.Panel1.Controls.Add(Me.sepVBar1)
        Me.Panel1.Controls.Add(Me.PopMeanInitE0)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU9)
        Me.Panel1.Controls.Add(Me.unexposed9)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU8)
        Me.Panel1.Controls.Add(Me.unexposed8)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU7)
        Me.Panel1.Controls.Add(Me.unexposed7)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU6)
        Me.Panel1.Controls.Add(Me.unexposed6)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU5)
        Me.Panel1.Controls.Add(Me.unexposed5)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU4)
        Me.Panel1.Controls.Add(Me.unexposed4)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU3)
        Me.Panel1.Controls.Add(Me.unexposed3)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU2)
        Me.Panel1.Controls.Add(Me.unexposed2)
        Me.Panel1.Controls.Add(Me.exposed2)
        Me.Panel1.Controls.Add(Me.exposed1)
        Me.Panel1.Controls.Add(Me.exposed5)
        Me.Panel1.Controls.Add(Me.exposed8)
        Me.Panel1.Controls.Add(Me.exposed9)
        Me.Panel1.Controls.Add(Me.exposed6)
        Me.Panel1.Controls.Add(Me.exposed7)
        Me.Panel1.Controls.Add(Me.exposed4)
        Me.Panel1.Controls.Add(Me.exposed3)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU1)
        Me.Panel1.Controls.Add(Me.unexposed1)
        Me.Panel1.Controls.Add(Me.PopMeanPriorU0)
        Me.Panel1.Controls.Add(Me.unexposed0)
        Me.Panel1.Controls.Add(Me.exposed0)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE9)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE8)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE7)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE6)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE5)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE4)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE3)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE2)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE1)
        Me.Panel1.Controls.Add(Me.sepVBar0)
        Me.Panel1.Controls.Add(Me.PopMeanPriorE0)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.testname7)
        Me.Panel1.Controls.Add(Me.testname6)
        Me.Panel1.Controls.Add(Me.testname5)
        Me.Panel1.Controls.Add(Me.testname4)
        Me.Panel1.Controls.Add(Me.testname3)
        Me.Panel1.Controls.Add(Me.testname2)
        Me.Panel1.Controls.Add(Me.testname1)
        Me.Panel1.Controls.Add(Me.testname0)
        Me.Panel1.Controls.Add(Me.testname9)
        Me.Panel1.Controls.Add(Me.testname8)
        Me.Panel1.Controls.Add(Me.betaE9)
        Me.Panel1.Controls.Add(Me.betaE8)
        Me.Panel1.Controls.Add(Me.betaE7)
        Me.Panel1.Controls.Add(Me.betaE6)
        Me.Panel1.Controls.Add(Me.betaE5)
        Me.Panel1.Controls.Add(Me.betaE4)
        Me.Panel1.Controls.Add(Me.betaE3)
        Me.Panel1.Controls.Add(Me.betaE2)
        Me.Panel1.Controls.Add(Me.betaE1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.HigherMean0InExposed)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorE0)
        Me.Panel1.Controls.Add(Me.BelowDetectionLimitPriorU0)
        Me.Panel1.Controls.Add(Me.betaE0)
        Me.Panel1.Controls.Add(Me.ArrowPanel)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(24, 248)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1248, 728)
        Me.Panel1.TabIndex = 39
        '
        'lblSD4VariablesWithGlobalMean
        '
        Me.lblSD4VariablesWithGlobalMean.Location = New System.Drawing.Point(472, 664)
        Me.lblSD4VariablesWithGlobalMean.Name = "lblSD4VariablesWithGlobalMean"
        Me.lblSD4VariablesWithGlobalMean.Size = New System.Drawing.Size(112, 40)
        Me.lblSD4VariablesWithGlobalMean.TabIndex = 289
        Me.lblSD4VariablesWithGlobalMean.Text = "SD, for variables with global mean"
        Me.lblSD4VariablesWithGlobalMean.Visible = False
        '
        'lblSymbol4SDExplanation
        '
        Me.lblSymbol4SDExplanation.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblSymbol4SDExplanation.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblSymbol4SDExplanation.Location = New System.Drawing.Point(432, 664)
        Me.lblSymbol4SDExplanation.Name = "lblSymbol4SDExplanation"
        Me.lblSymbol4SDExplanation.Size = New System.Drawing.Size(32, 32)
        Me.lblSymbol4SDExplanation.TabIndex = 288
        Me.lblSymbol4SDExplanation.Text = "µ"
        Me.lblSymbol4SDExplanation.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSymbol4SDExplanation.Visible = False
        '
        'lblSymbol4SD
        '
        Me.lblSymbol4SD.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblSymbol4SD.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblSymbol4SD.Location = New System.Drawing.Point(520, 8)
        Me.lblSymbol4SD.Name = "lblSymbol4SD"
        Me.lblSymbol4SD.Size = New System.Drawing.Size(32, 32)
        Me.lblSymbol4SD.TabIndex = 244
        Me.lblSymbol4SD.Text = "µ"
        Me.lblSymbol4SD.Visible = False
        '
        'ok
        '
        Me.ok.BackColor = System.Drawing.Color.DarkGreen
        Me.ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ok.Location = New System.Drawing.Point(192, 664)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(208, 56)
        Me.ok.TabIndex = 239
        Me.ok.Text = "Next >>"
        '
        'HigherMean9InUnexposed
        '
        Me.HigherMean9InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean9InUnexposed.Enabled = False
        Me.HigherMean9InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean9InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean9InUnexposed.Location = New System.Drawing.Point(96, 616)
        Me.HigherMean9InUnexposed.Name = "HigherMean9InUnexposed"
        Me.HigherMean9InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean9InUnexposed.TabIndex = 285
        Me.HigherMean9InUnexposed.Text = "u"
        Me.HigherMean9InUnexposed.Visible = False
        '
        'HigherMean9InExposed
        '
        Me.HigherMean9InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean9InExposed.Enabled = False
        Me.HigherMean9InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean9InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean9InExposed.Location = New System.Drawing.Point(96, 600)
        Me.HigherMean9InExposed.Name = "HigherMean9InExposed"
        Me.HigherMean9InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean9InExposed.TabIndex = 284
        Me.HigherMean9InExposed.Text = "u"
        Me.HigherMean9InExposed.Visible = False
        '
        'HigherMean8InUnexposed
        '
        Me.HigherMean8InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean8InUnexposed.Enabled = False
        Me.HigherMean8InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean8InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean8InUnexposed.Location = New System.Drawing.Point(96, 560)
        Me.HigherMean8InUnexposed.Name = "HigherMean8InUnexposed"
        Me.HigherMean8InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean8InUnexposed.TabIndex = 283
        Me.HigherMean8InUnexposed.Text = "u"
        Me.HigherMean8InUnexposed.Visible = False
        '
        'HigherMean8InExposed
        '
        Me.HigherMean8InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean8InExposed.Enabled = False
        Me.HigherMean8InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean8InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean8InExposed.Location = New System.Drawing.Point(96, 544)
        Me.HigherMean8InExposed.Name = "HigherMean8InExposed"
        Me.HigherMean8InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean8InExposed.TabIndex = 282
        Me.HigherMean8InExposed.Text = "u"
        Me.HigherMean8InExposed.Visible = False
        '
        'HigherMean7InUnexposed
        '
        Me.HigherMean7InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean7InUnexposed.Enabled = False
        Me.HigherMean7InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean7InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean7InUnexposed.Location = New System.Drawing.Point(96, 504)
        Me.HigherMean7InUnexposed.Name = "HigherMean7InUnexposed"
        Me.HigherMean7InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean7InUnexposed.TabIndex = 281
        Me.HigherMean7InUnexposed.Text = "u"
        Me.HigherMean7InUnexposed.Visible = False
        '
        'HigherMean7InExposed
        '
        Me.HigherMean7InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean7InExposed.Enabled = False
        Me.HigherMean7InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean7InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean7InExposed.Location = New System.Drawing.Point(96, 488)
        Me.HigherMean7InExposed.Name = "HigherMean7InExposed"
        Me.HigherMean7InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean7InExposed.TabIndex = 280
        Me.HigherMean7InExposed.Text = "u"
        Me.HigherMean7InExposed.Visible = False
        '
        'HigherMean6InUnexposed
        '
        Me.HigherMean6InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean6InUnexposed.Enabled = False
        Me.HigherMean6InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean6InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean6InUnexposed.Location = New System.Drawing.Point(96, 448)
        Me.HigherMean6InUnexposed.Name = "HigherMean6InUnexposed"
        Me.HigherMean6InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean6InUnexposed.TabIndex = 279
        Me.HigherMean6InUnexposed.Text = "u"
        Me.HigherMean6InUnexposed.Visible = False
        '
        'HigherMean6InExposed
        '
        Me.HigherMean6InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean6InExposed.Enabled = False
        Me.HigherMean6InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean6InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean6InExposed.Location = New System.Drawing.Point(96, 432)
        Me.HigherMean6InExposed.Name = "HigherMean6InExposed"
        Me.HigherMean6InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean6InExposed.TabIndex = 278
        Me.HigherMean6InExposed.Text = "u"
        Me.HigherMean6InExposed.Visible = False
        '
        'HigherMean5InUnexposed
        '
        Me.HigherMean5InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean5InUnexposed.Enabled = False
        Me.HigherMean5InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean5InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean5InUnexposed.Location = New System.Drawing.Point(96, 392)
        Me.HigherMean5InUnexposed.Name = "HigherMean5InUnexposed"
        Me.HigherMean5InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean5InUnexposed.TabIndex = 277
        Me.HigherMean5InUnexposed.Text = "u"
        Me.HigherMean5InUnexposed.Visible = False
        '
        'HigherMean5InExposed
        '
        Me.HigherMean5InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean5InExposed.Enabled = False
        Me.HigherMean5InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean5InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean5InExposed.Location = New System.Drawing.Point(96, 376)
        Me.HigherMean5InExposed.Name = "HigherMean5InExposed"
        Me.HigherMean5InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean5InExposed.TabIndex = 276
        Me.HigherMean5InExposed.Text = "u"
        Me.HigherMean5InExposed.Visible = False
        '
        'HigherMean4InUnexposed
        '
        Me.HigherMean4InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean4InUnexposed.Enabled = False
        Me.HigherMean4InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean4InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean4InUnexposed.Location = New System.Drawing.Point(96, 336)
        Me.HigherMean4InUnexposed.Name = "HigherMean4InUnexposed"
        Me.HigherMean4InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean4InUnexposed.TabIndex = 275
        Me.HigherMean4InUnexposed.Text = "u"
        Me.HigherMean4InUnexposed.Visible = False
        '
        'HigherMean4InExposed
        '
        Me.HigherMean4InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean4InExposed.Enabled = False
        Me.HigherMean4InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean4InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean4InExposed.Location = New System.Drawing.Point(96, 320)
        Me.HigherMean4InExposed.Name = "HigherMean4InExposed"
        Me.HigherMean4InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean4InExposed.TabIndex = 274
        Me.HigherMean4InExposed.Text = "u"
        Me.HigherMean4InExposed.Visible = False
        '
        'HigherMean3InUnexposed
        '
        Me.HigherMean3InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean3InUnexposed.Enabled = False
        Me.HigherMean3InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean3InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean3InUnexposed.Location = New System.Drawing.Point(96, 280)
        Me.HigherMean3InUnexposed.Name = "HigherMean3InUnexposed"
        Me.HigherMean3InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean3InUnexposed.TabIndex = 273
        Me.HigherMean3InUnexposed.Text = "u"
        Me.HigherMean3InUnexposed.Visible = False
        '
        'HigherMean3InExposed
        '
        Me.HigherMean3InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean3InExposed.Enabled = False
        Me.HigherMean3InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean3InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean3InExposed.Location = New System.Drawing.Point(96, 264)
        Me.HigherMean3InExposed.Name = "HigherMean3InExposed"
        Me.HigherMean3InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean3InExposed.TabIndex = 272
        Me.HigherMean3InExposed.Text = "u"
        Me.HigherMean3InExposed.Visible = False
        '
        'HigherMean2InUnexposed
        '
        Me.HigherMean2InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean2InUnexposed.Enabled = False
        Me.HigherMean2InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean2InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean2InUnexposed.Location = New System.Drawing.Point(96, 224)
        Me.HigherMean2InUnexposed.Name = "HigherMean2InUnexposed"
        Me.HigherMean2InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean2InUnexposed.TabIndex = 271
        Me.HigherMean2InUnexposed.Text = "u"
        Me.HigherMean2InUnexposed.Visible = False
        '
        'HigherMean2InExposed
        '
        Me.HigherMean2InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean2InExposed.Enabled = False
        Me.HigherMean2InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean2InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean2InExposed.Location = New System.Drawing.Point(96, 208)
        Me.HigherMean2InExposed.Name = "HigherMean2InExposed"
        Me.HigherMean2InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean2InExposed.TabIndex = 270
        Me.HigherMean2InExposed.Text = "u"
        Me.HigherMean2InExposed.Visible = False
        '
        'HigherMean1InUnexposed
        '
        Me.HigherMean1InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean1InUnexposed.Enabled = False
        Me.HigherMean1InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean1InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean1InUnexposed.Location = New System.Drawing.Point(96, 168)
        Me.HigherMean1InUnexposed.Name = "HigherMean1InUnexposed"
        Me.HigherMean1InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean1InUnexposed.TabIndex = 269
        Me.HigherMean1InUnexposed.Text = "u"
        Me.HigherMean1InUnexposed.Visible = False
        '
        'HigherMean1InExposed
        '
        Me.HigherMean1InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean1InExposed.Enabled = False
        Me.HigherMean1InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean1InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean1InExposed.Location = New System.Drawing.Point(96, 152)
        Me.HigherMean1InExposed.Name = "HigherMean1InExposed"
        Me.HigherMean1InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean1InExposed.TabIndex = 268
        Me.HigherMean1InExposed.Text = "u"
        Me.HigherMean1InExposed.Visible = False
        '
        'HigherMean0InUnexposed
        '
        Me.HigherMean0InUnexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean0InUnexposed.Enabled = False
        Me.HigherMean0InUnexposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean0InUnexposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean0InUnexposed.Location = New System.Drawing.Point(96, 112)
        Me.HigherMean0InUnexposed.Name = "HigherMean0InUnexposed"
        Me.HigherMean0InUnexposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean0InUnexposed.TabIndex = 267
        Me.HigherMean0InUnexposed.Text = "u"
        Me.HigherMean0InUnexposed.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label12.Location = New System.Drawing.Point(328, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 32)
        Me.Label12.TabIndex = 266
        Me.Label12.Text = "Initial value"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DetectionLimit9
        '
        Me.DetectionLimit9.BackColor = System.Drawing.Color.Transparent
        Me.DetectionLimit9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetectionLimit9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectionLimit9.ForeColor = System.Drawing.Color.DarkGreen
        Me.DetectionLimit9.Location = New System.Drawing.Point(1056, 600)
        Me.DetectionLimit9.Name = "DetectionLimit9"
        Me.DetectionLimit9.Size = New System.Drawing.Size(152, 40)
        Me.DetectionLimit9.TabIndex = 265
        '
        'DetectionLimit8
        '
        Me.DetectionLimit8.BackColor = System.Drawing.Color.Transparent
        Me.DetectionLimit8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetectionLimit8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectionLimit8.ForeColor = System.Drawing.Color.DarkGreen
        Me.DetectionLimit8.Location = New System.Drawing.Point(1056, 544)
        Me.DetectionLimit8.Name = "DetectionLimit8"
        Me.DetectionLimit8.Size = New System.Drawing.Size(152, 40)
        Me.DetectionLimit8.TabIndex = 264
        '
        'DetectionLimit7
        '
        Me.DetectionLimit7.BackColor = System.Drawing.Color.Transparent
        Me.DetectionLimit7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetectionLimit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectionLimit7.ForeColor = System.Drawing.Color.DarkGreen
        Me.DetectionLimit7.Location = New System.Drawing.Point(1056, 488)
        Me.DetectionLimit7.Name = "DetectionLimit7"
        Me.DetectionLimit7.Size = New System.Drawing.Size(152, 40)
        Me.DetectionLimit7.TabIndex = 263
        '
        'DetectionLimit6
        '
        Me.DetectionLimit6.BackColor = System.Drawing.Color.Transparent
        Me.DetectionLimit6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetectionLimit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectionLimit6.ForeColor = System.Drawing.Color.DarkGreen
        Me.DetectionLimit6.Location = New System.Drawing.Point(1056, 432)
        Me.DetectionLimit6.Name = "DetectionLimit6"
        Me.DetectionLimit6.Size = New System.Drawing.Size(152, 40)
        Me.DetectionLimit6.TabIndex = 262
        '
        'DetectionLimit5
        '
        Me.DetectionLimit5.BackColor = System.Drawing.Color.Transparent
        Me.DetectionLimit5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetectionLimit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectionLimit5.ForeColor = System.Drawing.Color.DarkGreen
        Me.DetectionLimit5.Location = New System.Drawing.Point(1056, 376)
        Me.DetectionLimit5.Name = "DetectionLimit5"
        Me.DetectionLimit5.Size = New System.Drawing.Size(152, 40)
        Me.DetectionLimit5.TabIndex = 261
        '
        'DetectionLimit4
        '
        Me.DetectionLimit4.BackColor = System.Drawing.Color.Transparent
        Me.DetectionLimit4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetectionLimit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectionLimit4.ForeColor = System.Drawing.Color.DarkGreen
        Me.DetectionLimit4.Location = New System.Drawing.Point(1056, 320)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
