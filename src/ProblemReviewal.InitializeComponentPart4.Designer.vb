Partial Public Class ProblemReviewal
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProblemReviewal))
        '
        'PopMeanPriorU6
        '
        Me.PopMeanPriorU6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU6.Location = New System.Drawing.Point(200, 448)
        Me.PopMeanPriorU6.Name = "PopMeanPriorU6"
        Me.PopMeanPriorU6.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU6.TabIndex = 75
        Me.PopMeanPriorU6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed6
        '
        Me.unexposed6.BackColor = System.Drawing.Color.Transparent
        Me.unexposed6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed6.Location = New System.Drawing.Point(104, 448)
        Me.unexposed6.Name = "unexposed6"
        Me.unexposed6.Size = New System.Drawing.Size(80, 16)
        Me.unexposed6.TabIndex = 74
        Me.unexposed6.Text = "Unexposed  "
        Me.unexposed6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed6.Visible = False
        '
        'PopMeanPriorU5
        '
        Me.PopMeanPriorU5.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU5.Location = New System.Drawing.Point(200, 392)
        Me.PopMeanPriorU5.Name = "PopMeanPriorU5"
        Me.PopMeanPriorU5.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU5.TabIndex = 73
        Me.PopMeanPriorU5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed5
        '
        Me.unexposed5.BackColor = System.Drawing.Color.Transparent
        Me.unexposed5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed5.Location = New System.Drawing.Point(104, 392)
        Me.unexposed5.Name = "unexposed5"
        Me.unexposed5.Size = New System.Drawing.Size(80, 16)
        Me.unexposed5.TabIndex = 72
        Me.unexposed5.Text = "Unexposed  "
        Me.unexposed5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed5.Visible = False
        '
        'PopMeanPriorU4
        '
        Me.PopMeanPriorU4.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU4.Location = New System.Drawing.Point(200, 336)
        Me.PopMeanPriorU4.Name = "PopMeanPriorU4"
        Me.PopMeanPriorU4.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU4.TabIndex = 71
        Me.PopMeanPriorU4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed4
        '
        Me.unexposed4.BackColor = System.Drawing.Color.Transparent
        Me.unexposed4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed4.Location = New System.Drawing.Point(104, 336)
        Me.unexposed4.Name = "unexposed4"
        Me.unexposed4.Size = New System.Drawing.Size(80, 16)
        Me.unexposed4.TabIndex = 70
        Me.unexposed4.Text = "Unexposed  "
        Me.unexposed4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed4.Visible = False
        '
        'PopMeanPriorU3
        '
        Me.PopMeanPriorU3.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU3.Location = New System.Drawing.Point(200, 280)
        Me.PopMeanPriorU3.Name = "PopMeanPriorU3"
        Me.PopMeanPriorU3.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU3.TabIndex = 69
        Me.PopMeanPriorU3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed3
        '
        Me.unexposed3.BackColor = System.Drawing.Color.Transparent
        Me.unexposed3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed3.Location = New System.Drawing.Point(104, 280)
        Me.unexposed3.Name = "unexposed3"
        Me.unexposed3.Size = New System.Drawing.Size(80, 16)
        Me.unexposed3.TabIndex = 68
        Me.unexposed3.Text = "Unexposed  "
        Me.unexposed3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed3.Visible = False
        '
        'PopMeanPriorU2
        '
        Me.PopMeanPriorU2.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU2.Location = New System.Drawing.Point(200, 224)
        Me.PopMeanPriorU2.Name = "PopMeanPriorU2"
        Me.PopMeanPriorU2.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU2.TabIndex = 67
        Me.PopMeanPriorU2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed2
        '
        Me.unexposed2.BackColor = System.Drawing.Color.Transparent
        Me.unexposed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed2.Location = New System.Drawing.Point(104, 224)
        Me.unexposed2.Name = "unexposed2"
        Me.unexposed2.Size = New System.Drawing.Size(80, 16)
        Me.unexposed2.TabIndex = 66
        Me.unexposed2.Text = "Unexposed  "
        Me.unexposed2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed2.Visible = False
        '
        'exposed2
        '
        Me.exposed2.BackColor = System.Drawing.Color.Transparent
        Me.exposed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed2.Location = New System.Drawing.Point(104, 208)
        Me.exposed2.Name = "exposed2"
        Me.exposed2.Size = New System.Drawing.Size(80, 16)
        Me.exposed2.TabIndex = 65
        Me.exposed2.Text = "Exposed  "
        Me.exposed2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed2.Visible = False
        '
        'exposed1
        '
        Me.exposed1.BackColor = System.Drawing.Color.Transparent
        Me.exposed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed1.Location = New System.Drawing.Point(104, 152)
        Me.exposed1.Name = "exposed1"
        Me.exposed1.Size = New System.Drawing.Size(80, 16)
        Me.exposed1.TabIndex = 64
        Me.exposed1.Text = "Exposed  "
        Me.exposed1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed1.Visible = False
        '
        'exposed5
        '
        Me.exposed5.BackColor = System.Drawing.Color.Transparent
        Me.exposed5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed5.Location = New System.Drawing.Point(104, 376)
        Me.exposed5.Name = "exposed5"
        Me.exposed5.Size = New System.Drawing.Size(80, 16)
        Me.exposed5.TabIndex = 62
        Me.exposed5.Text = "Exposed  "
        Me.exposed5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed5.Visible = False
        '
        'exposed8
        '
        Me.exposed8.BackColor = System.Drawing.Color.Transparent
        Me.exposed8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed8.Location = New System.Drawing.Point(104, 544)
        Me.exposed8.Name = "exposed8"
        Me.exposed8.Size = New System.Drawing.Size(80, 16)
        Me.exposed8.TabIndex = 61
        Me.exposed8.Text = "Exposed  "
        Me.exposed8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed8.Visible = False
        '
        'exposed9
        '
        Me.exposed9.BackColor = System.Drawing.Color.Transparent
        Me.exposed9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed9.Location = New System.Drawing.Point(104, 600)
        Me.exposed9.Name = "exposed9"
        Me.exposed9.Size = New System.Drawing.Size(80, 16)
        Me.exposed9.TabIndex = 60
        Me.exposed9.Text = "Exposed  "
        Me.exposed9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed9.Visible = False
        '
        'exposed6
        '
        Me.exposed6.BackColor = System.Drawing.Color.Transparent
        Me.exposed6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed6.Location = New System.Drawing.Point(104, 432)
        Me.exposed6.Name = "exposed6"
        Me.exposed6.Size = New System.Drawing.Size(80, 16)
        Me.exposed6.TabIndex = 59
        Me.exposed6.Text = "Exposed  "
        Me.exposed6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed6.Visible = False
        '
        'exposed7
        '
        Me.exposed7.BackColor = System.Drawing.Color.Transparent
        Me.exposed7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed7.Location = New System.Drawing.Point(104, 488)
        Me.exposed7.Name = "exposed7"
        Me.exposed7.Size = New System.Drawing.Size(80, 16)
        Me.exposed7.TabIndex = 58
        Me.exposed7.Text = "Exposed  "
        Me.exposed7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed7.Visible = False
        '
        'exposed4
        '
        Me.exposed4.BackColor = System.Drawing.Color.Transparent
        Me.exposed4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed4.Location = New System.Drawing.Point(104, 320)
        Me.exposed4.Name = "exposed4"
        Me.exposed4.Size = New System.Drawing.Size(80, 16)
        Me.exposed4.TabIndex = 57
        Me.exposed4.Text = "Exposed  "
        Me.exposed4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed4.Visible = False
        '
        'exposed3
        '
        Me.exposed3.BackColor = System.Drawing.Color.Transparent
        Me.exposed3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed3.Location = New System.Drawing.Point(104, 264)
        Me.exposed3.Name = "exposed3"
        Me.exposed3.Size = New System.Drawing.Size(80, 16)
        Me.exposed3.TabIndex = 56
        Me.exposed3.Text = "Exposed  "
        Me.exposed3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed3.Visible = False
        '
        'PopMeanPriorU1
        '
        Me.PopMeanPriorU1.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU1.Location = New System.Drawing.Point(200, 168)
        Me.PopMeanPriorU1.Name = "PopMeanPriorU1"
        Me.PopMeanPriorU1.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU1.TabIndex = 55
        Me.PopMeanPriorU1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed1
        '
        Me.unexposed1.BackColor = System.Drawing.Color.Transparent
        Me.unexposed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed1.Location = New System.Drawing.Point(104, 168)
        Me.unexposed1.Name = "unexposed1"
        Me.unexposed1.Size = New System.Drawing.Size(80, 16)
        Me.unexposed1.TabIndex = 54
        Me.unexposed1.Text = "Unexposed  "
        Me.unexposed1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed1.Visible = False
        '
        'PopMeanPriorU0
        '
        Me.PopMeanPriorU0.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU0.Location = New System.Drawing.Point(200, 112)
        Me.PopMeanPriorU0.Name = "PopMeanPriorU0"
        Me.PopMeanPriorU0.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU0.TabIndex = 53
        Me.PopMeanPriorU0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed0
        '
        Me.unexposed0.BackColor = System.Drawing.Color.Transparent
        Me.unexposed0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed0.Location = New System.Drawing.Point(104, 112)
        Me.unexposed0.Name = "unexposed0"
        Me.unexposed0.Size = New System.Drawing.Size(80, 16)
        Me.unexposed0.TabIndex = 52
        Me.unexposed0.Text = "Unexposed  "
        Me.unexposed0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed0.Visible = False
        '
        'exposed0
        '
        Me.exposed0.BackColor = System.Drawing.Color.Transparent
        Me.exposed0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exposed0.Location = New System.Drawing.Point(120, 96)
        Me.exposed0.Name = "exposed0"
        Me.exposed0.Size = New System.Drawing.Size(64, 16)
        Me.exposed0.TabIndex = 51
        Me.exposed0.Text = "Exposed  "
        Me.exposed0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exposed0.Visible = False
        '
        'PopMeanPriorE9
        '
        Me.PopMeanPriorE9.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE9.Location = New System.Drawing.Point(200, 600)
        Me.PopMeanPriorE9.Name = "PopMeanPriorE9"
        Me.PopMeanPriorE9.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE9.TabIndex = 50
        Me.PopMeanPriorE9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE8
        '
        Me.PopMeanPriorE8.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE8.Location = New System.Drawing.Point(200, 544)
        Me.PopMeanPriorE8.Name = "PopMeanPriorE8"
        Me.PopMeanPriorE8.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE8.TabIndex = 49
        Me.PopMeanPriorE8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE7
        '
        Me.PopMeanPriorE7.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE7.Location = New System.Drawing.Point(200, 488)
        Me.PopMeanPriorE7.Name = "PopMeanPriorE7"
        Me.PopMeanPriorE7.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE7.TabIndex = 48
        Me.PopMeanPriorE7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE6
        '
        Me.PopMeanPriorE6.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE6.Location = New System.Drawing.Point(200, 432)
        Me.PopMeanPriorE6.Name = "PopMeanPriorE6"
        Me.PopMeanPriorE6.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE6.TabIndex = 47
        Me.PopMeanPriorE6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE5
        '
        Me.PopMeanPriorE5.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE5.Location = New System.Drawing.Point(200, 376)
        Me.PopMeanPriorE5.Name = "PopMeanPriorE5"
        Me.PopMeanPriorE5.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE5.TabIndex = 46
        Me.PopMeanPriorE5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE4
        '
        Me.PopMeanPriorE4.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE4.Location = New System.Drawing.Point(200, 320)
        Me.PopMeanPriorE4.Name = "PopMeanPriorE4"
        Me.PopMeanPriorE4.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE4.TabIndex = 45
        Me.PopMeanPriorE4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE3
        '
        Me.PopMeanPriorE3.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE3.Location = New System.Drawing.Point(200, 264)
        Me.PopMeanPriorE3.Name = "PopMeanPriorE3"
        Me.PopMeanPriorE3.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE3.TabIndex = 44
        Me.PopMeanPriorE3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE2
        '
        Me.PopMeanPriorE2.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE2.Location = New System.Drawing.Point(200, 208)
        Me.PopMeanPriorE2.Name = "PopMeanPriorE2"
        Me.PopMeanPriorE2.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE2.TabIndex = 43
        Me.PopMeanPriorE2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorE1
        '
        Me.PopMeanPriorE1.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE1.Location = New System.Drawing.Point(200, 152)
        Me.PopMeanPriorE1.Name = "PopMeanPriorE1"
        Me.PopMeanPriorE1.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE1.TabIndex = 42
        Me.PopMeanPriorE1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'sepVBar0
        '
        Me.sepVBar0.BackColor = System.Drawing.Color.Gold
        Me.sepVBar0.Location = New System.Drawing.Point(192, 80)
        Me.sepVBar0.Name = "sepVBar0"
        Me.sepVBar0.Size = New System.Drawing.Size(4, 568)
        Me.sepVBar0.TabIndex = 41
        '
        'PopMeanPriorE0
        '
        Me.PopMeanPriorE0.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorE0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorE0.Location = New System.Drawing.Point(200, 96)
        Me.PopMeanPriorE0.Name = "PopMeanPriorE0"
        Me.PopMeanPriorE0.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorE0.TabIndex = 40
        Me.PopMeanPriorE0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(192, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 24)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Population mean"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel2.Location = New System.Drawing.Point(16, 72)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1216, 4)
        Me.Panel2.TabIndex = 37
        '
        'testname7
        '
        Me.testname7.BackColor = System.Drawing.Color.Transparent
        Me.testname7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname7.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname7.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname7.Location = New System.Drawing.Point(16, 472)
        Me.testname7.Name = "testname7"
        Me.testname7.Size = New System.Drawing.Size(168, 16)
        Me.testname7.TabIndex = 34
        Me.testname7.Text = "Test Name"
        Me.testname7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname7.Visible = False
        '
        'testname6
        '
        Me.testname6.BackColor = System.Drawing.Color.Transparent
        Me.testname6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname6.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname6.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname6.Location = New System.Drawing.Point(16, 416)
        Me.testname6.Name = "testname6"
        Me.testname6.Size = New System.Drawing.Size(168, 16)
        Me.testname6.TabIndex = 33
        Me.testname6.Text = "Test Name"
        Me.testname6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname6.Visible = False
        '
        'testname5
        '
        Me.testname5.BackColor = System.Drawing.Color.Transparent
        Me.testname5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname5.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname5.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname5.Location = New System.Drawing.Point(16, 360)
        Me.testname5.Name = "testname5"
        Me.testname5.Size = New System.Drawing.Size(168, 16)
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
        Me.testname4.Location = New System.Drawing.Point(16, 304)
        Me.testname4.Name = "testname4"
        Me.testname4.Size = New System.Drawing.Size(168, 16)
        Me.testname4.TabIndex = 31
        Me.testname4.Text = "Test Name"
        Me.testname4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname4.Visible = False
        '
        'testname3
        '
        Me.testname3.BackColor = System.Drawing.Color.Transparent
        Me.testname3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname3.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname3.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname3.Location = New System.Drawing.Point(16, 248)
        Me.testname3.Name = "testname3"
        Me.testname3.Size = New System.Drawing.Size(168, 16)
        Me.testname3.TabIndex = 30
        Me.testname3.Text = "Test Name"
        Me.testname3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname3.Visible = False
        '
        'testname2
        '
        Me.testname2.BackColor = System.Drawing.Color.Transparent
        Me.testname2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname2.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname2.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname2.Location = New System.Drawing.Point(16, 192)
        Me.testname2.Name = "testname2"
        Me.testname2.Size = New System.Drawing.Size(168, 16)
        Me.testname2.TabIndex = 29
        Me.testname2.Text = "Test Name"
        Me.testname2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname2.Visible = False
        '
        'testname1
        '
        Me.testname1.BackColor = System.Drawing.Color.Transparent
        Me.testname1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname1.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname1.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname1.Location = New System.Drawing.Point(16, 136)
        Me.testname1.Name = "testname1"
        Me.testname1.Size = New System.Drawing.Size(168, 16)
        Me.testname1.TabIndex = 28
        Me.testname1.Text = "Test Name"
        Me.testname1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname1.Visible = False
        '
        'testname0
        '
        Me.testname0.BackColor = System.Drawing.Color.Transparent
        Me.testname0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname0.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname0.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname0.Location = New System.Drawing.Point(16, 80)
        Me.testname0.Name = "testname0"
        Me.testname0.Size = New System.Drawing.Size(168, 16)
        Me.testname0.TabIndex = 27
        Me.testname0.Text = "Test Name"
        Me.testname0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname0.Visible = False
        '
        'testname9
        '
        Me.testname9.BackColor = System.Drawing.Color.Transparent
        Me.testname9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname9.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname9.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname9.Location = New System.Drawing.Point(16, 584)
        Me.testname9.Name = "testname9"
        Me.testname9.Size = New System.Drawing.Size(168, 16)
        Me.testname9.TabIndex = 36
        Me.testname9.Text = "Test Name"
        Me.testname9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname9.Visible = False
        '
        'testname8
        '
        Me.testname8.BackColor = System.Drawing.Color.Transparent
        Me.testname8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testname8.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testname8.ForeColor = System.Drawing.Color.DarkGreen
        Me.testname8.Location = New System.Drawing.Point(16, 528)
        Me.testname8.Name = "testname8"
        Me.testname8.Size = New System.Drawing.Size(168, 16)
        Me.testname8.TabIndex = 35
        Me.testname8.Text = "Test Name"
        Me.testname8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.testname8.Visible = False
        '
        'betaE9
        '
        Me.betaE9.BackColor = System.Drawing.Color.Transparent
        Me.betaE9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE9.Location = New System.Drawing.Point(824, 600)
        Me.betaE9.Name = "betaE9"
        Me.betaE9.Size = New System.Drawing.Size(152, 32)
        Me.betaE9.TabIndex = 254
        Me.betaE9.Text = "Beta"
        Me.betaE9.Visible = False
        '
        'betaE8
        '
        Me.betaE8.BackColor = System.Drawing.Color.Transparent
        Me.betaE8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE8.Location = New System.Drawing.Point(824, 544)
        Me.betaE8.Name = "betaE8"
        Me.betaE8.Size = New System.Drawing.Size(144, 24)
        Me.betaE8.TabIndex = 252
        Me.betaE8.Text = "Beta"
        Me.betaE8.Visible = False
        '
        'betaE7
        '
        Me.betaE7.BackColor = System.Drawing.Color.Transparent
        Me.betaE7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE7.Location = New System.Drawing.Point(824, 488)
        Me.betaE7.Name = "betaE7"
        Me.betaE7.Size = New System.Drawing.Size(144, 32)
        Me.betaE7.TabIndex = 250
        Me.betaE7.Text = "Beta"
        Me.betaE7.Visible = False
        '
        'betaE6
        '
        Me.betaE6.BackColor = System.Drawing.Color.Transparent
        Me.betaE6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE6.Location = New System.Drawing.Point(824, 432)
        Me.betaE6.Name = "betaE6"
        Me.betaE6.Size = New System.Drawing.Size(152, 32)
        Me.betaE6.TabIndex = 248
        Me.betaE6.Text = "Beta"
        Me.betaE6.Visible = False
        '
        'betaE5
        '
        Me.betaE5.BackColor = System.Drawing.Color.Transparent
        Me.betaE5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE5.Location = New System.Drawing.Point(824, 376)
        Me.betaE5.Name = "betaE5"
        Me.betaE5.Size = New System.Drawing.Size(152, 32)
        Me.betaE5.TabIndex = 246
        Me.betaE5.Text = "Beta"
        Me.betaE5.Visible = False
        '
        'betaE4
        '
        Me.betaE4.BackColor = System.Drawing.Color.Transparent
        Me.betaE4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE4.Location = New System.Drawing.Point(824, 320)
        Me.betaE4.Name = "betaE4"
        Me.betaE4.Size = New System.Drawing.Size(152, 32)
        Me.betaE4.TabIndex = 244
        Me.betaE4.Text = "Beta"
        Me.betaE4.Visible = False
        '
        'betaE3
        '
        Me.betaE3.BackColor = System.Drawing.Color.Transparent
        Me.betaE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE3.Location = New System.Drawing.Point(824, 264)
        Me.betaE3.Name = "betaE3"
        Me.betaE3.Size = New System.Drawing.Size(152, 32)
        Me.betaE3.TabIndex = 242
        Me.betaE3.Text = "Beta"
        Me.betaE3.Visible = False
        '
        'betaE2
        '
        Me.betaE2.BackColor = System.Drawing.Color.Transparent
        Me.betaE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE2.Location = New System.Drawing.Point(824, 208)
        Me.betaE2.Name = "betaE2"
        Me.betaE2.Size = New System.Drawing.Size(152, 32)
        Me.betaE2.TabIndex = 240
        Me.betaE2.Text = "Beta"
        Me.betaE2.Visible = False
        '
        'betaE1
        '
        Me.betaE1.BackColor = System.Drawing.Color.Transparent
        Me.betaE1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE1.Location = New System.Drawing.Point(824, 152)
        Me.betaE1.Name = "betaE1"
        Me.betaE1.Size = New System.Drawing.Size(152, 32)
        Me.betaE1.TabIndex = 238
        Me.betaE1.Text = "Beta"
        Me.betaE1.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label11.Location = New System.Drawing.Point(192, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 23)
        Me.Label11.TabIndex = 244
        Me.Label11.Text = "Prior distribution"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'HigherMean0InExposed
        '
        Me.HigherMean0InExposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HigherMean0InExposed.Enabled = False
        Me.HigherMean0InExposed.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HigherMean0InExposed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HigherMean0InExposed.Location = New System.Drawing.Point(96, 96)
        Me.HigherMean0InExposed.Name = "HigherMean0InExposed"
        Me.HigherMean0InExposed.Size = New System.Drawing.Size(16, 16)
        Me.HigherMean0InExposed.TabIndex = 244
        Me.HigherMean0InExposed.Text = "u"
        Me.HigherMean0InExposed.Visible = False
        '
        'BelowDetectionLimitPriorE0
        '
        Me.BelowDetectionLimitPriorE0.BackColor = System.Drawing.Color.Transparent
        Me.BelowDetectionLimitPriorE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BelowDetectionLimitPriorE0.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BelowDetectionLimitPriorE0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BelowDetectionLimitPriorE0.Location = New System.Drawing.Point(856, 96)
        Me.BelowDetectionLimitPriorE0.Name = "BelowDetectionLimitPriorE0"
        Me.BelowDetectionLimitPriorE0.Size = New System.Drawing.Size(120, 16)
        Me.BelowDetectionLimitPriorE0.TabIndex = 194
        Me.BelowDetectionLimitPriorE0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'BelowDetectionLimitPriorU0
        '
        Me.BelowDetectionLimitPriorU0.BackColor = System.Drawing.Color.Transparent
        Me.BelowDetectionLimitPriorU0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BelowDetectionLimitPriorU0.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BelowDetectionLimitPriorU0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BelowDetectionLimitPriorU0.Location = New System.Drawing.Point(856, 112)
        Me.BelowDetectionLimitPriorU0.Name = "BelowDetectionLimitPriorU0"
        Me.BelowDetectionLimitPriorU0.Size = New System.Drawing.Size(120, 16)
        Me.BelowDetectionLimitPriorU0.TabIndex = 204
        Me.BelowDetectionLimitPriorU0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'betaE0
        '
        Me.betaE0.BackColor = System.Drawing.Color.Transparent
        Me.betaE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.betaE0.Location = New System.Drawing.Point(824, 96)
        Me.betaE0.Name = "betaE0"
        Me.betaE0.Size = New System.Drawing.Size(152, 32)
        Me.betaE0.TabIndex = 236
        Me.betaE0.Text = "Beta"
        Me.betaE0.Visible = False
        '
        'ArrowPanel
        '
        Me.ArrowPanel.Controls.Add(Me.Label33)
        Me.ArrowPanel.Controls.Add(Me.Label34)
        Me.ArrowPanel.Location = New System.Drawing.Point(8, 664)
        Me.ArrowPanel.Name = "ArrowPanel"
        Me.ArrowPanel.Size = New System.Drawing.Size(184, 56)
        Me.ArrowPanel.TabIndex = 287
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 16)
        Me.Label33.TabIndex = 285
        Me.Label33.Text = "u"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(168, 40)
        Me.Label34.TabIndex = 286
        Me.Label34.Text = "Solid triangles indicate the group with higher expected scores "
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(184, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "Initial value"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(24, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 23)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Prior distribution"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(24, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 24)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Data files"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'df0
        '
        Me.df0.BackColor = System.Drawing.Color.Transparent
        Me.df0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.df0.ForeColor = System.Drawing.Color.DarkGreen
        Me.df0.Location = New System.Drawing.Point(24, 112)
        Me.df0.Name = "df0"
        Me.df0.Size = New System.Drawing.Size(80, 16)
        Me.df0.TabIndex = 42
        Me.df0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'df1
        '
        Me.df1.BackColor = System.Drawing.Color.Transparent
        Me.df1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.df1.ForeColor = System.Drawing.Color.DarkGreen
        Me.df1.Location = New System.Drawing.Point(24, 128)
        Me.df1.Name = "df1"
        Me.df1.Size = New System.Drawing.Size(80, 16)
        Me.df1.TabIndex = 43
        Me.df1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'df2
        '
        Me.df2.BackColor = System.Drawing.Color.Transparent
        Me.df2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.df2.ForeColor = System.Drawing.Color.DarkGreen
        Me.df2.Location = New System.Drawing.Point(24, 144)
        Me.df2.Name = "df2"
        Me.df2.Size = New System.Drawing.Size(80, 16)
        Me.df2.TabIndex = 44
        Me.df2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dflnk0
        '
        Me.dflnk0.BackColor = System.Drawing.Color.Transparent
        Me.dflnk0.LinkColor = System.Drawing.Color.DarkGreen
        Me.dflnk0.Location = New System.Drawing.Point(104, 112)
        Me.dflnk0.Name = "dflnk0"
        Me.dflnk0.Size = New System.Drawing.Size(1168, 16)
        Me.dflnk0.TabIndex = 45
        '
        'dflnk1
        '
        Me.dflnk1.BackColor = System.Drawing.Color.Transparent
        Me.dflnk1.LinkColor = System.Drawing.Color.DarkGreen
        Me.dflnk1.Location = New System.Drawing.Point(104, 128)
        Me.dflnk1.Name = "dflnk1"
        Me.dflnk1.Size = New System.Drawing.Size(1168, 16)
        Me.dflnk1.TabIndex = 46
        '
        'dflnk2
        '
        Me.dflnk2.BackColor = System.Drawing.Color.Transparent
        Me.dflnk2.LinkColor = System.Drawing.Color.DarkGreen
        Me.dflnk2.Location = New System.Drawing.Point(104, 144)
        Me.dflnk2.Name = "dflnk2"
        Me.dflnk2.Size = New System.Drawing.Size(1168, 16)
        Me.dflnk2.TabIndex = 47
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(32, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(720, 56)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "This page summarizes all of the information you have entered.  Please check all i" & _
            "nformation carefully.  If all is correct, proceed to last form by clicking on the" & _
            " ""Next"" button.  If you want to change any of the inputs you have provided, clic" & _
            "k on the incorrect value, which will bring you back to that parameters input scr" & _
            "een."
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(24, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 24)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Prevalence"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(288, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(176, 24)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "Gibbs sampling"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Location = New System.Drawing.Point(288, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Burn-in:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.Location = New System.Drawing.Point(288, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Monitored:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 238
        Me.Label10.Text = "Beta"
        '
        'PrevPrior
        '
        Me.PrevPrior.BackColor = System.Drawing.Color.Transparent
        Me.PrevPrior.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrevPrior.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.PrevPrior.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrevPrior.Location = New System.Drawing.Point(56, 208)
        Me.PrevPrior.Name = "PrevPrior"
        Me.PrevPrior.Size = New System.Drawing.Size(128, 16)
        Me.PrevPrior.TabIndex = 240
        Me.PrevPrior.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PrevInit
        '
        Me.PrevInit.BackColor = System.Drawing.Color.Transparent
        Me.PrevInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrevInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrevInit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrevInit.Location = New System.Drawing.Point(184, 208)
        Me.PrevInit.Name = "PrevInit"
        Me.PrevInit.Size = New System.Drawing.Size(96, 16)
        Me.PrevInit.TabIndex = 241
        Me.PrevInit.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'BurnIn
        '
        Me.BurnIn.BackColor = System.Drawing.Color.Transparent
        Me.BurnIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BurnIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BurnIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BurnIn.Location = New System.Drawing.Point(360, 192)
        Me.BurnIn.Name = "BurnIn"
        Me.BurnIn.Size = New System.Drawing.Size(64, 16)
        Me.BurnIn.TabIndex = 242
        Me.BurnIn.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Gibbs
        '
        Me.Gibbs.BackColor = System.Drawing.Color.Transparent
        Me.Gibbs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gibbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gibbs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Gibbs.Location = New System.Drawing.Point(360, 208)
        Me.Gibbs.Name = "Gibbs"
        Me.Gibbs.Size = New System.Drawing.Size(64, 16)
        Me.Gibbs.TabIndex = 243
        Me.Gibbs.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'mainPanel
        '
        Me.mainPanel.BackColor = System.Drawing.Color.Moccasin
        Me.mainPanel.Controls.Add(Me.Label6)
        Me.mainPanel.Controls.Add(Me.dflnk0)
        Me.mainPanel.Controls.Add(Me.Label4)
        Me.mainPanel.Controls.Add(Me.Label2)
        Me.mainPanel.Controls.Add(Me.Label5)
        Me.mainPanel.Controls.Add(Me.df0)
        Me.mainPanel.Controls.Add(Me.df1)
        Me.mainPanel.Controls.Add(Me.df2)
        Me.mainPanel.Controls.Add(Me.Panel1)
        Me.mainPanel.Controls.Add(Me.dflnk1)
        Me.mainPanel.Controls.Add(Me.dflnk2)
        Me.mainPanel.Controls.Add(Me.Label3)
        Me.mainPanel.Controls.Add(Me.Label7)
        Me.mainPanel.Controls.Add(Me.Label8)
        Me.mainPanel.Controls.Add(Me.Label9)
        Me.mainPanel.Controls.Add(Me.Label10)
        Me.mainPanel.Controls.Add(Me.PrevPrior)
        Me.mainPanel.Controls.Add(Me.PrevInit)
        Me.mainPanel.Controls.Add(Me.BurnIn)
        Me.mainPanel.Controls.Add(Me.Gibbs)
        Me.mainPanel.Location = New System.Drawing.Point(48, 40)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(1320, 1016)
        Me.mainPanel.TabIndex = 288
        '
        'ProblemReviewal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1424, 1065)
        Me.Controls.Add(Me.mainPanel)
        Me.Name = "ProblemReviewal"
        Me.Text = "Problem Description Reviewal"
        Me.Panel1.ResumeLayout(False)
        Me.ArrowPanel.ResumeLayout(False)
        Me.mainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
