Partial Public Class ProblemReviewal
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.SDWithinPriorU2.Name = "SDWithinPriorU2"
        Me.SDWithinPriorU2.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorU2.TabIndex = 162
        Me.SDWithinPriorU2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorU1
        '
        Me.SDWithinPriorU1.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorU1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorU1.Location = New System.Drawing.Point(616, 168)
        Me.SDWithinPriorU1.Name = "SDWithinPriorU1"
        Me.SDWithinPriorU1.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorU1.TabIndex = 161
        Me.SDWithinPriorU1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorU0
        '
        Me.SDWithinPriorU0.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorU0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorU0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorU0.Location = New System.Drawing.Point(616, 112)
        Me.SDWithinPriorU0.Name = "SDWithinPriorU0"
        Me.SDWithinPriorU0.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorU0.TabIndex = 160
        Me.SDWithinPriorU0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE9
        '
        Me.SDWithinPriorE9.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE9.Location = New System.Drawing.Point(616, 600)
        Me.SDWithinPriorE9.Name = "SDWithinPriorE9"
        Me.SDWithinPriorE9.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE9.TabIndex = 159
        Me.SDWithinPriorE9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE8
        '
        Me.SDWithinPriorE8.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE8.Location = New System.Drawing.Point(616, 544)
        Me.SDWithinPriorE8.Name = "SDWithinPriorE8"
        Me.SDWithinPriorE8.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE8.TabIndex = 158
        Me.SDWithinPriorE8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE7
        '
        Me.SDWithinPriorE7.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE7.Location = New System.Drawing.Point(616, 488)
        Me.SDWithinPriorE7.Name = "SDWithinPriorE7"
        Me.SDWithinPriorE7.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE7.TabIndex = 157
        Me.SDWithinPriorE7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE6
        '
        Me.SDWithinPriorE6.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE6.Location = New System.Drawing.Point(616, 432)
        Me.SDWithinPriorE6.Name = "SDWithinPriorE6"
        Me.SDWithinPriorE6.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE6.TabIndex = 156
        Me.SDWithinPriorE6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE5
        '
        Me.SDWithinPriorE5.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE5.Location = New System.Drawing.Point(616, 376)
        Me.SDWithinPriorE5.Name = "SDWithinPriorE5"
        Me.SDWithinPriorE5.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE5.TabIndex = 155
        Me.SDWithinPriorE5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE4
        '
        Me.SDWithinPriorE4.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE4.Location = New System.Drawing.Point(616, 320)
        Me.SDWithinPriorE4.Name = "SDWithinPriorE4"
        Me.SDWithinPriorE4.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE4.TabIndex = 154
        Me.SDWithinPriorE4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE3
        '
        Me.SDWithinPriorE3.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE3.Location = New System.Drawing.Point(616, 264)
        Me.SDWithinPriorE3.Name = "SDWithinPriorE3"
        Me.SDWithinPriorE3.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE3.TabIndex = 153
        Me.SDWithinPriorE3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE2
        '
        Me.SDWithinPriorE2.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE2.Location = New System.Drawing.Point(616, 208)
        Me.SDWithinPriorE2.Name = "SDWithinPriorE2"
        Me.SDWithinPriorE2.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE2.TabIndex = 152
        Me.SDWithinPriorE2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE1
        '
        Me.SDWithinPriorE1.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE1.Location = New System.Drawing.Point(616, 152)
        Me.SDWithinPriorE1.Name = "SDWithinPriorE1"
        Me.SDWithinPriorE1.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE1.TabIndex = 151
        Me.SDWithinPriorE1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDWithinPriorE0
        '
        Me.SDWithinPriorE0.BackColor = System.Drawing.Color.Transparent
        Me.SDWithinPriorE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDWithinPriorE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDWithinPriorE0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDWithinPriorE0.Location = New System.Drawing.Point(616, 96)
        Me.SDWithinPriorE0.Name = "SDWithinPriorE0"
        Me.SDWithinPriorE0.Size = New System.Drawing.Size(120, 16)
        Me.SDWithinPriorE0.TabIndex = 150
        Me.SDWithinPriorE0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSDWithinPriorDistrn
        '
        Me.lblSDWithinPriorDistrn.BackColor = System.Drawing.Color.Transparent
        Me.lblSDWithinPriorDistrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDWithinPriorDistrn.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblSDWithinPriorDistrn.Location = New System.Drawing.Point(616, 40)
        Me.lblSDWithinPriorDistrn.Name = "lblSDWithinPriorDistrn"
        Me.lblSDWithinPriorDistrn.Size = New System.Drawing.Size(120, 23)
        Me.lblSDWithinPriorDistrn.TabIndex = 149
        Me.lblSDWithinPriorDistrn.Text = "Prior distribution"
        Me.lblSDWithinPriorDistrn.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSDWithin
        '
        Me.lblSDWithin.BackColor = System.Drawing.Color.Transparent
        Me.lblSDWithin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSDWithin.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDWithin.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblSDWithin.Location = New System.Drawing.Point(608, 16)
        Me.lblSDWithin.Name = "lblSDWithin"
        Me.lblSDWithin.Size = New System.Drawing.Size(264, 24)
        Me.lblSDWithin.TabIndex = 148
        Me.lblSDWithin.Text = "SD Within"
        Me.lblSDWithin.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU9
        '
        Me.SDBetweenInitU9.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU9.Location = New System.Drawing.Point(544, 616)
        Me.SDBetweenInitU9.Name = "SDBetweenInitU9"
        Me.SDBetweenInitU9.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU9.TabIndex = 147
        Me.SDBetweenInitU9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE9
        '
        Me.SDBetweenInitE9.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE9.Location = New System.Drawing.Point(544, 600)
        Me.SDBetweenInitE9.Name = "SDBetweenInitE9"
        Me.SDBetweenInitE9.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE9.TabIndex = 146
        Me.SDBetweenInitE9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU8
        '
        Me.SDBetweenInitU8.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU8.Location = New System.Drawing.Point(544, 560)
        Me.SDBetweenInitU8.Name = "SDBetweenInitU8"
        Me.SDBetweenInitU8.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU8.TabIndex = 145
        Me.SDBetweenInitU8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE8
        '
        Me.SDBetweenInitE8.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE8.Location = New System.Drawing.Point(544, 544)
        Me.SDBetweenInitE8.Name = "SDBetweenInitE8"
        Me.SDBetweenInitE8.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE8.TabIndex = 144
        Me.SDBetweenInitE8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU7
        '
        Me.SDBetweenInitU7.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU7.Location = New System.Drawing.Point(544, 504)
        Me.SDBetweenInitU7.Name = "SDBetweenInitU7"
        Me.SDBetweenInitU7.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU7.TabIndex = 143
        Me.SDBetweenInitU7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE7
        '
        Me.SDBetweenInitE7.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE7.Location = New System.Drawing.Point(544, 488)
        Me.SDBetweenInitE7.Name = "SDBetweenInitE7"
        Me.SDBetweenInitE7.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE7.TabIndex = 142
        Me.SDBetweenInitE7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU6
        '
        Me.SDBetweenInitU6.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU6.Location = New System.Drawing.Point(544, 448)
        Me.SDBetweenInitU6.Name = "SDBetweenInitU6"
        Me.SDBetweenInitU6.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU6.TabIndex = 141
        Me.SDBetweenInitU6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE6
        '
        Me.SDBetweenInitE6.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE6.Location = New System.Drawing.Point(544, 432)
        Me.SDBetweenInitE6.Name = "SDBetweenInitE6"
        Me.SDBetweenInitE6.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE6.TabIndex = 140
        Me.SDBetweenInitE6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU5
        '
        Me.SDBetweenInitU5.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU5.Location = New System.Drawing.Point(544, 392)
        Me.SDBetweenInitU5.Name = "SDBetweenInitU5"
        Me.SDBetweenInitU5.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU5.TabIndex = 139
        Me.SDBetweenInitU5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE5
        '
        Me.SDBetweenInitE5.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE5.Location = New System.Drawing.Point(544, 376)
        Me.SDBetweenInitE5.Name = "SDBetweenInitE5"
        Me.SDBetweenInitE5.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE5.TabIndex = 138
        Me.SDBetweenInitE5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU4
        '
        Me.SDBetweenInitU4.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU4.Location = New System.Drawing.Point(544, 336)
        Me.SDBetweenInitU4.Name = "SDBetweenInitU4"
        Me.SDBetweenInitU4.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU4.TabIndex = 137
        Me.SDBetweenInitU4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE4
        '
        Me.SDBetweenInitE4.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE4.Location = New System.Drawing.Point(544, 320)
        Me.SDBetweenInitE4.Name = "SDBetweenInitE4"
        Me.SDBetweenInitE4.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE4.TabIndex = 136
        Me.SDBetweenInitE4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU3
        '
        Me.SDBetweenInitU3.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU3.Location = New System.Drawing.Point(544, 280)
        Me.SDBetweenInitU3.Name = "SDBetweenInitU3"
        Me.SDBetweenInitU3.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU3.TabIndex = 135
        Me.SDBetweenInitU3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE3
        '
        Me.SDBetweenInitE3.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE3.Location = New System.Drawing.Point(544, 264)
        Me.SDBetweenInitE3.Name = "SDBetweenInitE3"
        Me.SDBetweenInitE3.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE3.TabIndex = 134
        Me.SDBetweenInitE3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU2
        '
        Me.SDBetweenInitU2.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU2.Location = New System.Drawing.Point(544, 224)
        Me.SDBetweenInitU2.Name = "SDBetweenInitU2"
        Me.SDBetweenInitU2.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU2.TabIndex = 133
        Me.SDBetweenInitU2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE2
        '
        Me.SDBetweenInitE2.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE2.Location = New System.Drawing.Point(544, 208)
        Me.SDBetweenInitE2.Name = "SDBetweenInitE2"
        Me.SDBetweenInitE2.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE2.TabIndex = 132
        Me.SDBetweenInitE2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU1
        '
        Me.SDBetweenInitU1.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU1.Location = New System.Drawing.Point(544, 168)
        Me.SDBetweenInitU1.Name = "SDBetweenInitU1"
        Me.SDBetweenInitU1.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU1.TabIndex = 131
        Me.SDBetweenInitU1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitE1
        '
        Me.SDBetweenInitE1.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE1.Location = New System.Drawing.Point(544, 152)
        Me.SDBetweenInitE1.Name = "SDBetweenInitE1"
        Me.SDBetweenInitE1.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE1.TabIndex = 130
        Me.SDBetweenInitE1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenInitU0
        '
        Me.SDBetweenInitU0.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitU0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitU0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitU0.Location = New System.Drawing.Point(544, 112)
        Me.SDBetweenInitU0.Name = "SDBetweenInitU0"
        Me.SDBetweenInitU0.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitU0.TabIndex = 129
        Me.SDBetweenInitU0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'sepVBarSDWithin
        '
        Me.sepVBarSDWithin.BackColor = System.Drawing.Color.Gold
        Me.sepVBarSDWithin.Location = New System.Drawing.Point(608, 80)
        Me.sepVBarSDWithin.Name = "sepVBarSDWithin"
        Me.sepVBarSDWithin.Size = New System.Drawing.Size(4, 568)
        Me.sepVBarSDWithin.TabIndex = 128
        '
        'SDBetweenInitE0
        '
        Me.SDBetweenInitE0.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenInitE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenInitE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenInitE0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenInitE0.Location = New System.Drawing.Point(544, 96)
        Me.SDBetweenInitE0.Name = "SDBetweenInitE0"
        Me.SDBetweenInitE0.Size = New System.Drawing.Size(56, 16)
        Me.SDBetweenInitE0.TabIndex = 127
        Me.SDBetweenInitE0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label43.Location = New System.Drawing.Point(544, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(56, 32)
        Me.Label43.TabIndex = 126
        Me.Label43.Text = "Initial value"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU9
        '
        Me.SDBetweenPriorU9.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU9.Location = New System.Drawing.Point(408, 616)
        Me.SDBetweenPriorU9.Name = "SDBetweenPriorU9"
        Me.SDBetweenPriorU9.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU9.TabIndex = 125
        Me.SDBetweenPriorU9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU8
        '
        Me.SDBetweenPriorU8.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU8.Location = New System.Drawing.Point(408, 560)
        Me.SDBetweenPriorU8.Name = "SDBetweenPriorU8"
        Me.SDBetweenPriorU8.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU8.TabIndex = 124
        Me.SDBetweenPriorU8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU7
        '
        Me.SDBetweenPriorU7.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU7.Location = New System.Drawing.Point(408, 504)
        Me.SDBetweenPriorU7.Name = "SDBetweenPriorU7"
        Me.SDBetweenPriorU7.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU7.TabIndex = 123
        Me.SDBetweenPriorU7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU6
        '
        Me.SDBetweenPriorU6.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU6.Location = New System.Drawing.Point(408, 448)
        Me.SDBetweenPriorU6.Name = "SDBetweenPriorU6"
        Me.SDBetweenPriorU6.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU6.TabIndex = 122
        Me.SDBetweenPriorU6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU5
        '
        Me.SDBetweenPriorU5.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU5.Location = New System.Drawing.Point(408, 392)
        Me.SDBetweenPriorU5.Name = "SDBetweenPriorU5"
        Me.SDBetweenPriorU5.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU5.TabIndex = 121
        Me.SDBetweenPriorU5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU4
        '
        Me.SDBetweenPriorU4.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU4.Location = New System.Drawing.Point(408, 336)
        Me.SDBetweenPriorU4.Name = "SDBetweenPriorU4"
        Me.SDBetweenPriorU4.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU4.TabIndex = 120
        Me.SDBetweenPriorU4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU3
        '
        Me.SDBetweenPriorU3.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU3.Location = New System.Drawing.Point(408, 280)
        Me.SDBetweenPriorU3.Name = "SDBetweenPriorU3"
        Me.SDBetweenPriorU3.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU3.TabIndex = 119
        Me.SDBetweenPriorU3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU2
        '
        Me.SDBetweenPriorU2.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU2.Location = New System.Drawing.Point(408, 224)
        Me.SDBetweenPriorU2.Name = "SDBetweenPriorU2"
        Me.SDBetweenPriorU2.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU2.TabIndex = 118
        Me.SDBetweenPriorU2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU1
        '
        Me.SDBetweenPriorU1.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU1.Location = New System.Drawing.Point(408, 168)
        Me.SDBetweenPriorU1.Name = "SDBetweenPriorU1"
        Me.SDBetweenPriorU1.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU1.TabIndex = 117
        Me.SDBetweenPriorU1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorU0
        '
        Me.SDBetweenPriorU0.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorU0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorU0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorU0.Location = New System.Drawing.Point(408, 112)
        Me.SDBetweenPriorU0.Name = "SDBetweenPriorU0"
        Me.SDBetweenPriorU0.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorU0.TabIndex = 116
        Me.SDBetweenPriorU0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE9
        '
        Me.SDBetweenPriorE9.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE9.Location = New System.Drawing.Point(408, 600)
        Me.SDBetweenPriorE9.Name = "SDBetweenPriorE9"
        Me.SDBetweenPriorE9.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE9.TabIndex = 115
        Me.SDBetweenPriorE9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE8
        '
        Me.SDBetweenPriorE8.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE8.Location = New System.Drawing.Point(408, 544)
        Me.SDBetweenPriorE8.Name = "SDBetweenPriorE8"
        Me.SDBetweenPriorE8.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE8.TabIndex = 114
        Me.SDBetweenPriorE8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE7
        '
        Me.SDBetweenPriorE7.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE7.Location = New System.Drawing.Point(408, 488)
        Me.SDBetweenPriorE7.Name = "SDBetweenPriorE7"
        Me.SDBetweenPriorE7.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE7.TabIndex = 113
        Me.SDBetweenPriorE7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE6
        '
        Me.SDBetweenPriorE6.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE6.Location = New System.Drawing.Point(408, 432)
        Me.SDBetweenPriorE6.Name = "SDBetweenPriorE6"
        Me.SDBetweenPriorE6.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE6.TabIndex = 112
        Me.SDBetweenPriorE6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE5
        '
        Me.SDBetweenPriorE5.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE5.Location = New System.Drawing.Point(408, 376)
        Me.SDBetweenPriorE5.Name = "SDBetweenPriorE5"
        Me.SDBetweenPriorE5.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE5.TabIndex = 111
        Me.SDBetweenPriorE5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE4
        '
        Me.SDBetweenPriorE4.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE4.Location = New System.Drawing.Point(408, 320)
        Me.SDBetweenPriorE4.Name = "SDBetweenPriorE4"
        Me.SDBetweenPriorE4.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE4.TabIndex = 110
        Me.SDBetweenPriorE4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE3
        '
        Me.SDBetweenPriorE3.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE3.Location = New System.Drawing.Point(408, 264)
        Me.SDBetweenPriorE3.Name = "SDBetweenPriorE3"
        Me.SDBetweenPriorE3.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE3.TabIndex = 109
        Me.SDBetweenPriorE3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE2
        '
        Me.SDBetweenPriorE2.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE2.Location = New System.Drawing.Point(408, 208)
        Me.SDBetweenPriorE2.Name = "SDBetweenPriorE2"
        Me.SDBetweenPriorE2.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE2.TabIndex = 108
        Me.SDBetweenPriorE2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE1
        '
        Me.SDBetweenPriorE1.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE1.Location = New System.Drawing.Point(408, 152)
        Me.SDBetweenPriorE1.Name = "SDBetweenPriorE1"
        Me.SDBetweenPriorE1.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE1.TabIndex = 107
        Me.SDBetweenPriorE1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SDBetweenPriorE0
        '
        Me.SDBetweenPriorE0.BackColor = System.Drawing.Color.Transparent
        Me.SDBetweenPriorE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SDBetweenPriorE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDBetweenPriorE0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SDBetweenPriorE0.Location = New System.Drawing.Point(408, 96)
        Me.SDBetweenPriorE0.Name = "SDBetweenPriorE0"
        Me.SDBetweenPriorE0.Size = New System.Drawing.Size(120, 16)
        Me.SDBetweenPriorE0.TabIndex = 106
        Me.SDBetweenPriorE0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label64.Location = New System.Drawing.Point(408, 40)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(120, 23)
        Me.Label64.TabIndex = 105
        Me.Label64.Text = "Prior distribution"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSDBetween
        '
        Me.lblSDBetween.BackColor = System.Drawing.Color.Transparent
        Me.lblSDBetween.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSDBetween.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDBetween.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblSDBetween.Location = New System.Drawing.Point(400, 16)
        Me.lblSDBetween.Name = "lblSDBetween"
        Me.lblSDBetween.Size = New System.Drawing.Size(264, 24)
        Me.lblSDBetween.TabIndex = 104
        Me.lblSDBetween.Text = "SD Between"
        Me.lblSDBetween.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU9
        '
        Me.PopMeanInitU9.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU9.Location = New System.Drawing.Point(336, 616)
        Me.PopMeanInitU9.Name = "PopMeanInitU9"
        Me.PopMeanInitU9.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU9.TabIndex = 103
        Me.PopMeanInitU9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE9
        '
        Me.PopMeanInitE9.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE9.Location = New System.Drawing.Point(336, 600)
        Me.PopMeanInitE9.Name = "PopMeanInitE9"
        Me.PopMeanInitE9.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE9.TabIndex = 102
        Me.PopMeanInitE9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU8
        '
        Me.PopMeanInitU8.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU8.Location = New System.Drawing.Point(336, 560)
        Me.PopMeanInitU8.Name = "PopMeanInitU8"
        Me.PopMeanInitU8.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU8.TabIndex = 101
        Me.PopMeanInitU8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE8
        '
        Me.PopMeanInitE8.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE8.Location = New System.Drawing.Point(336, 544)
        Me.PopMeanInitE8.Name = "PopMeanInitE8"
        Me.PopMeanInitE8.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE8.TabIndex = 100
        Me.PopMeanInitE8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU7
        '
        Me.PopMeanInitU7.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU7.Location = New System.Drawing.Point(336, 504)
        Me.PopMeanInitU7.Name = "PopMeanInitU7"
        Me.PopMeanInitU7.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU7.TabIndex = 99
        Me.PopMeanInitU7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE7
        '
        Me.PopMeanInitE7.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE7.Location = New System.Drawing.Point(336, 488)
        Me.PopMeanInitE7.Name = "PopMeanInitE7"
        Me.PopMeanInitE7.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE7.TabIndex = 98
        Me.PopMeanInitE7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU6
        '
        Me.PopMeanInitU6.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU6.Location = New System.Drawing.Point(336, 448)
        Me.PopMeanInitU6.Name = "PopMeanInitU6"
        Me.PopMeanInitU6.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU6.TabIndex = 97
        Me.PopMeanInitU6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE6
        '
        Me.PopMeanInitE6.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE6.Location = New System.Drawing.Point(336, 432)
        Me.PopMeanInitE6.Name = "PopMeanInitE6"
        Me.PopMeanInitE6.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE6.TabIndex = 96
        Me.PopMeanInitE6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU5
        '
        Me.PopMeanInitU5.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU5.Location = New System.Drawing.Point(336, 392)
        Me.PopMeanInitU5.Name = "PopMeanInitU5"
        Me.PopMeanInitU5.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU5.TabIndex = 95
        Me.PopMeanInitU5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE5
        '
        Me.PopMeanInitE5.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE5.Location = New System.Drawing.Point(336, 376)
        Me.PopMeanInitE5.Name = "PopMeanInitE5"
        Me.PopMeanInitE5.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE5.TabIndex = 94
        Me.PopMeanInitE5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU4
        '
        Me.PopMeanInitU4.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU4.Location = New System.Drawing.Point(336, 336)
        Me.PopMeanInitU4.Name = "PopMeanInitU4"
        Me.PopMeanInitU4.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU4.TabIndex = 93
        Me.PopMeanInitU4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE4
        '
        Me.PopMeanInitE4.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE4.Location = New System.Drawing.Point(336, 320)
        Me.PopMeanInitE4.Name = "PopMeanInitE4"
        Me.PopMeanInitE4.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE4.TabIndex = 92
        Me.PopMeanInitE4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU3
        '
        Me.PopMeanInitU3.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU3.Location = New System.Drawing.Point(336, 280)
        Me.PopMeanInitU3.Name = "PopMeanInitU3"
        Me.PopMeanInitU3.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU3.TabIndex = 91
        Me.PopMeanInitU3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE3
        '
        Me.PopMeanInitE3.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE3.Location = New System.Drawing.Point(336, 264)
        Me.PopMeanInitE3.Name = "PopMeanInitE3"
        Me.PopMeanInitE3.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE3.TabIndex = 90
        Me.PopMeanInitE3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU2
        '
        Me.PopMeanInitU2.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU2.Location = New System.Drawing.Point(336, 224)
        Me.PopMeanInitU2.Name = "PopMeanInitU2"
        Me.PopMeanInitU2.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU2.TabIndex = 89
        Me.PopMeanInitU2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE2
        '
        Me.PopMeanInitE2.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE2.Location = New System.Drawing.Point(336, 208)
        Me.PopMeanInitE2.Name = "PopMeanInitE2"
        Me.PopMeanInitE2.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE2.TabIndex = 88
        Me.PopMeanInitE2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU1
        '
        Me.PopMeanInitU1.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU1.Location = New System.Drawing.Point(336, 168)
        Me.PopMeanInitU1.Name = "PopMeanInitU1"
        Me.PopMeanInitU1.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU1.TabIndex = 87
        Me.PopMeanInitU1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitE1
        '
        Me.PopMeanInitE1.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE1.Location = New System.Drawing.Point(336, 152)
        Me.PopMeanInitE1.Name = "PopMeanInitE1"
        Me.PopMeanInitE1.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE1.TabIndex = 86
        Me.PopMeanInitE1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanInitU0
        '
        Me.PopMeanInitU0.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitU0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitU0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitU0.Location = New System.Drawing.Point(336, 112)
        Me.PopMeanInitU0.Name = "PopMeanInitU0"
        Me.PopMeanInitU0.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitU0.TabIndex = 85
        Me.PopMeanInitU0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'sepVBar1
        '
        Me.sepVBar1.BackColor = System.Drawing.Color.Gold
        Me.sepVBar1.Location = New System.Drawing.Point(400, 80)
        Me.sepVBar1.Name = "sepVBar1"
        Me.sepVBar1.Size = New System.Drawing.Size(4, 568)
        Me.sepVBar1.TabIndex = 84
        '
        'PopMeanInitE0
        '
        Me.PopMeanInitE0.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanInitE0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanInitE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanInitE0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanInitE0.Location = New System.Drawing.Point(336, 96)
        Me.PopMeanInitE0.Name = "PopMeanInitE0"
        Me.PopMeanInitE0.Size = New System.Drawing.Size(56, 16)
        Me.PopMeanInitE0.TabIndex = 83
        Me.PopMeanInitE0.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PopMeanPriorU9
        '
        Me.PopMeanPriorU9.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU9.Location = New System.Drawing.Point(200, 616)
        Me.PopMeanPriorU9.Name = "PopMeanPriorU9"
        Me.PopMeanPriorU9.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU9.TabIndex = 81
        Me.PopMeanPriorU9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed9
        '
        Me.unexposed9.BackColor = System.Drawing.Color.Transparent
        Me.unexposed9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed9.Location = New System.Drawing.Point(104, 616)
        Me.unexposed9.Name = "unexposed9"
        Me.unexposed9.Size = New System.Drawing.Size(80, 16)
        Me.unexposed9.TabIndex = 80
        Me.unexposed9.Text = "Unexposed  "
        Me.unexposed9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed9.Visible = False
        '
        'PopMeanPriorU8
        '
        Me.PopMeanPriorU8.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU8.Location = New System.Drawing.Point(200, 560)
        Me.PopMeanPriorU8.Name = "PopMeanPriorU8"
        Me.PopMeanPriorU8.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU8.TabIndex = 79
        Me.PopMeanPriorU8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed8
        '
        Me.unexposed8.BackColor = System.Drawing.Color.Transparent
        Me.unexposed8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed8.Location = New System.Drawing.Point(104, 560)
        Me.unexposed8.Name = "unexposed8"
        Me.unexposed8.Size = New System.Drawing.Size(80, 16)
        Me.unexposed8.TabIndex = 78
        Me.unexposed8.Text = "Unexposed  "
        Me.unexposed8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed8.Visible = False
        '
        'PopMeanPriorU7
        '
        Me.PopMeanPriorU7.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopMeanPriorU7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PopMeanPriorU7.Location = New System.Drawing.Point(200, 504)
        Me.PopMeanPriorU7.Name = "PopMeanPriorU7"
        Me.PopMeanPriorU7.Size = New System.Drawing.Size(120, 16)
        Me.PopMeanPriorU7.TabIndex = 77
        Me.PopMeanPriorU7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'unexposed7
        '
        Me.unexposed7.BackColor = System.Drawing.Color.Transparent
        Me.unexposed7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unexposed7.Location = New System.Drawing.Point(104, 504)
        Me.unexposed7.Name = "unexposed7"
        Me.unexposed7.Size = New System.Drawing.Size(80, 16)
        Me.unexposed7.TabIndex = 76
        Me.unexposed7.Text = "Unexposed  "
        Me.unexposed7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.unexposed7.Visible = False
        '
        'PopMeanPriorU6
        '
        Me.PopMeanPriorU6.BackColor = System.Drawing.Color.Transparent
        Me.PopMeanPriorU6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMeanPriorU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
