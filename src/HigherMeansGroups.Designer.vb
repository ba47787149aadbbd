<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class HigherMeansGroups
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents row0 As System.Windows.Forms.Panel
    Friend WithEvents variable0 As System.Windows.Forms.Label
    Friend WithEvents exposed0 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed0 As System.Windows.Forms.RadioButton
    Friend WithEvents row1 As System.Windows.Forms.Panel
    Friend WithEvents variable1 As System.Windows.Forms.Label
    Friend WithEvents exposed1 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed1 As System.Windows.Forms.RadioButton
    Friend WithEvents row2 As System.Windows.Forms.Panel
    Friend WithEvents variable2 As System.Windows.Forms.Label
    Friend WithEvents exposed2 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed2 As System.Windows.Forms.RadioButton
    Friend WithEvents row3 As System.Windows.Forms.Panel
    Friend WithEvents variable3 As System.Windows.Forms.Label
    Friend WithEvents exposed3 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed3 As System.Windows.Forms.RadioButton
    Friend WithEvents row4 As System.Windows.Forms.Panel
    Friend WithEvents variable4 As System.Windows.Forms.Label
    Friend WithEvents exposed4 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed4 As System.Windows.Forms.RadioButton
    Friend WithEvents row5 As System.Windows.Forms.Panel
    Friend WithEvents variable5 As System.Windows.Forms.Label
    Friend WithEvents exposed5 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed5 As System.Windows.Forms.RadioButton
    Friend WithEvents row6 As System.Windows.Forms.Panel
    Friend WithEvents variable6 As System.Windows.Forms.Label
    Friend WithEvents exposed6 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed6 As System.Windows.Forms.RadioButton
    Friend WithEvents row7 As System.Windows.Forms.Panel
    Friend WithEvents variable7 As System.Windows.Forms.Label
    Friend WithEvents exposed7 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed7 As System.Windows.Forms.RadioButton
    Friend WithEvents row8 As System.Windows.Forms.Panel
    Friend WithEvents variable8 As System.Windows.Forms.Label
    Friend WithEvents exposed8 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed8 As System.Windows.Forms.RadioButton
    Friend WithEvents row9 As System.Windows.Forms.Panel
    Friend WithEvents variable9 As System.Windows.Forms.Label
    Friend WithEvents exposed9 As System.Windows.Forms.RadioButton
    Friend WithEvents unexposed9 As System.Windows.Forms.RadioButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.ok = New System.Windows.Forms.Button
        Me.row0 = New System.Windows.Forms.Panel
        Me.variable0 = New System.Windows.Forms.Label
        Me.exposed0 = New System.Windows.Forms.RadioButton
        Me.unexposed0 = New System.Windows.Forms.RadioButton
        Me.row1 = New System.Windows.Forms.Panel
        Me.variable1 = New System.Windows.Forms.Label
        Me.exposed1 = New System.Windows.Forms.RadioButton
        Me.unexposed1 = New System.Windows.Forms.RadioButton
        Me.row2 = New System.Windows.Forms.Panel
        Me.variable2 = New System.Windows.Forms.Label
        Me.exposed2 = New System.Windows.Forms.RadioButton
        Me.unexposed2 = New System.Windows.Forms.RadioButton
        Me.row3 = New System.Windows.Forms.Panel
        Me.variable3 = New System.Windows.Forms.Label
        Me.exposed3 = New System.Windows.Forms.RadioButton
        Me.unexposed3 = New System.Windows.Forms.RadioButton
        Me.row4 = New System.Windows.Forms.Panel
        Me.variable4 = New System.Windows.Forms.Label
        Me.exposed4 = New System.Windows.Forms.RadioButton
        Me.unexposed4 = New System.Windows.Forms.RadioButton
        Me.row5 = New System.Windows.Forms.Panel
        Me.variable5 = New System.Windows.Forms.Label
        Me.exposed5 = New System.Windows.Forms.RadioButton
        Me.unexposed5 = New System.Windows.Forms.RadioButton
        Me.row6 = New System.Windows.Forms.Panel
        Me.variable6 = New System.Windows.Forms.Label
        Me.exposed6 = New System.Windows.Forms.RadioButton
        Me.unexposed6 = New System.Windows.Forms.RadioButton
        Me.row7 = New System.Windows.Forms.Panel
        Me.variable7 = New System.Windows.Forms.Label
        Me.exposed7 = New System.Windows.Forms.RadioButton
        Me.unexposed7 = New System.Windows.Forms.RadioButton
        Me.row8 = New System.Windows.Forms.Panel
        Me.variable8 = New System.Windows.Forms.Label
        Me.exposed8 = New System.Windows.Forms.RadioButton
        Me.unexposed8 = New System.Windows.Forms.RadioButton
        Me.row9 = New System.Windows.Forms.Panel
        Me.variable9 = New System.Windows.Forms.Label
        Me.exposed9 = New System.Windows.Forms.RadioButton
        Me.unexposed9 = New System.Windows.Forms.RadioButton
        Me.Panel1.SuspendLayout()
        Me.row0.SuspendLayout()
        Me.row1.SuspendLayout()
        Me.row2.SuspendLayout()
        Me.row3.SuspendLayout()
        Me.row4.SuspendLayout()
        Me.row5.SuspendLayout()
        Me.row6.SuspendLayout()
        Me.row7.SuspendLayout()
        Me.row8.SuspendLayout()
        Me.row9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The prior population means of the variables below are equal in both groups. Plea" & _
            "se indicate in which group higher values are expected."
        '
        'row0
        '
        Me.row0.BackColor = System.Drawing.Color.Transparent
        Me.row0.Controls.Add(Me.variable0)
        Me.row0.Controls.Add(Me.exposed0)
        Me.row0.Controls.Add(Me.unexposed0)
        Me.row0.Location = New System.Drawing.Point(16, 64)
        Me.row0.Name = "row0"
        Me.row0.Size = New System.Drawing.Size(424, 24)
        Me.row0.TabIndex = 1
        Me.row0.Visible = False
        '
        'variable0
        '
        Me.variable0.Location = New System.Drawing.Point(0, 4)
        Me.variable0.Name = "variable0"
        Me.variable0.Size = New System.Drawing.Size(200, 16)
        Me.variable0.TabIndex = 0
        '
        'exposed0
        '
        Me.exposed0.Location = New System.Drawing.Point(208, 0)
        Me.exposed0.Name = "exposed0"
        Me.exposed0.Size = New System.Drawing.Size(96, 24)
        Me.exposed0.TabIndex = 1
        Me.exposed0.Text = "Exposed"
        '
        'unexposed0
        '
        Me.unexposed0.Location = New System.Drawing.Point(312, 0)
        Me.unexposed0.Name = "unexposed0"
        Me.unexposed0.Size = New System.Drawing.Size(112, 24)
        Me.unexposed0.TabIndex = 2
        Me.unexposed0.Text = "Unexposed"
        '
        'row1
        '
        Me.row1.BackColor = System.Drawing.Color.Transparent
        Me.row1.Controls.Add(Me.variable1)
        Me.row1.Controls.Add(Me.exposed1)
        Me.row1.Controls.Add(Me.unexposed1)
        Me.row1.Location = New System.Drawing.Point(16, 92)
        Me.row1.Name = "row1"
        Me.row1.Size = New System.Drawing.Size(424, 24)
        Me.row1.TabIndex = 2
        Me.row1.Visible = False
        '
        'variable1
        '
        Me.variable1.Location = New System.Drawing.Point(0, 4)
        Me.variable1.Name = "variable1"
        Me.variable1.Size = New System.Drawing.Size(200, 16)
        Me.variable1.TabIndex = 0
        '
        'exposed1
        '
        Me.exposed1.Location = New System.Drawing.Point(208, 0)
        Me.exposed1.Name = "exposed1"
        Me.exposed1.Size = New System.Drawing.Size(96, 24)
        Me.exposed1.TabIndex = 1
        Me.exposed1.Text = "Exposed"
        '
        'unexposed1
        '
        Me.unexposed1.Location = New System.Drawing.Point(312, 0)
        Me.unexposed1.Name = "unexposed1"
        Me.unexposed1.Size = New System.Drawing.Size(112, 24)
        Me.unexposed1.TabIndex = 2
        Me.unexposed1.Text = "Unexposed"
        '
        'row2
        '
        Me.row2.BackColor = System.Drawing.Color.Transparent
        Me.row2.Controls.Add(Me.variable2)
        Me.row2.Controls.Add(Me.exposed2)
        Me.row2.Controls.Add(Me.unexposed2)
        Me.row2.Location = New System.Drawing.Point(16, 120)
        Me.row2.Name = "row2"
        Me.row2.Size = New System.Drawing.Size(424, 24)
        Me.row2.TabIndex = 3
        Me.row2.Visible = False
        '
        'variable2
        '
        Me.variable2.Location = New System.Drawing.Point(0, 4)
        Me.variable2.Name = "variable2"
        Me.variable2.Size = New System.Drawing.Size(200, 16)
        Me.variable2.TabIndex = 0
        '
        'exposed2
        '
        Me.exposed2.Location = New System.Drawing.Point(208, 0)
        Me.exposed2.Name = "exposed2"
        Me.exposed2.Size = New System.Drawing.Size(96, 24)
        Me.exposed2.TabIndex = 1
        Me.exposed2.Text = "Exposed"
        '
        'unexposed2
        '
        Me.unexposed2.Location = New System.Drawing.Point(312, 0)
        Me.unexposed2.Name = "unexposed2"
        Me.unexposed2.Size = New System.Drawing.Size(112, 24)
        Me.unexposed2.TabIndex = 2
        Me.unexposed2.Text = "Unexposed"
        '
        'row3
        '
        Me.row3.BackColor = System.Drawing.Color.Transparent
        Me.row3.Controls.Add(Me.variable3)
        Me.row3.Controls.Add(Me.exposed3)
        Me.row3.Controls.Add(Me.unexposed3)
        Me.row3.Location = New System.Drawing.Point(16, 148)
        Me.row3.Name = "row3"
        Me.row3.Size = New System.Drawing.Size(424, 24)
        Me.row3.TabIndex = 4
        Me.row3.Visible = False
        '
        'variable3
        '
        Me.variable3.Location = New System.Drawing.Point(0, 4)
        Me.variable3.Name = "variable3"
        Me.variable3.Size = New System.Drawing.Size(200, 16)
        Me.variable3.TabIndex = 0
        '
        'exposed3
        '
        Me.exposed3.Location = New System.Drawing.Point(208, 0)
        Me.exposed3.Name = "exposed3"
        Me.exposed3.Size = New System.Drawing.Size(96, 24)
        Me.exposed3.TabIndex = 1
        Me.exposed3.Text = "Exposed"
        '
        'unexposed3
        '
        Me.unexposed3.Location = New System.Drawing.Point(312, 0)
        Me.unexposed3.Name = "unexposed3"
        Me.unexposed3.Size = New System.Drawing.Size(112, 24)
        Me.unexposed3.TabIndex = 2
        Me.unexposed3.Text = "Unexposed"
        '
        'row4
        '
        Me.row4.BackColor = System.Drawing.Color.Transparent
        Me.row4.Controls.Add(Me.variable4)
        Me.row4.Controls.Add(Me.exposed4)
        Me.row4.Controls.Add(Me.unexposed4)
        Me.row4.Location = New System.Drawing.Point(16, 176)
        Me.row4.Name = "row4"
        Me.row4.Size = New System.Drawing.Size(424, 24)
        Me.row4.TabIndex = 5
        Me.row4.Visible = False
        '
        'variable4
        '
        Me.variable4.Location = New System.Drawing.Point(0, 4)
        Me.variable4.Name = "variable4"
        Me.variable4.Size = New System.Drawing.Size(200, 16)
        Me.variable4.TabIndex = 0
        '
        'exposed4
        '
        Me.exposed4.Location = New System.Drawing.Point(208, 0)
        Me.exposed4.Name = "exposed4"
        Me.exposed4.Size = New System.Drawing.Size(96, 24)
        Me.exposed4.TabIndex = 1
        Me.exposed4.Text = "Exposed"
        '
        'unexposed4
        '
        Me.unexposed4.Location = New System.Drawing.Point(312, 0)
        Me.unexposed4.Name = "unexposed4"
        Me.unexposed4.Size = New System.Drawing.Size(112, 24)
        Me.unexposed4.TabIndex = 2
        Me.unexposed4.Text = "Unexposed"
        '
        'row5
        '
        Me.row5.BackColor = System.Drawing.Color.Transparent
        Me.row5.Controls.Add(Me.variable5)
        Me.row5.Controls.Add(Me.exposed5)
        Me.row5.Controls.Add(Me.unexposed5)
        Me.row5.Location = New System.Drawing.Point(16, 204)
        Me.row5.Name = "row5"
        Me.row5.Size = New System.Drawing.Size(424, 24)
        Me.row5.TabIndex = 6
        Me.row5.Visible = False
        '
        'variable5
        '
        Me.variable5.Location = New System.Drawing.Point(0, 4)
        Me.variable5.Name = "variable5"
        Me.variable5.Size = New System.Drawing.Size(200, 16)
        Me.variable5.TabIndex = 0
        '
        'exposed5
        '
        Me.exposed5.Location = New System.Drawing.Point(208, 0)
        Me.exposed5.Name = "exposed5"
        Me.exposed5.Size = New System.Drawing.Size(96, 24)
        Me.exposed5.TabIndex = 1
        Me.exposed5.Text = "Exposed"
        '
        'unexposed5
        '
        Me.unexposed5.Location = New System.Drawing.Point(312, 0)
        Me.unexposed5.Name = "unexposed5"
        Me.unexposed5.Size = New System.Drawing.Size(112, 24)
        Me.unexposed5.TabIndex = 2
        Me.unexposed5.Text = "Unexposed"
        '
        'row6
        '
        Me.row6.BackColor = System.Drawing.Color.Transparent
        Me.row6.Controls.Add(Me.variable6)
        Me.row6.Controls.Add(Me.exposed6)
        Me.row6.Controls.Add(Me.unexposed6)
        Me.row6.Location = New System.Drawing.Point(16, 232)
        Me.row6.Name = "row6"
        Me.row6.Size = New System.Drawing.Size(424, 24)
        Me.row6.TabIndex = 7
        Me.row6.Visible = False
        '
        'variable6
        '
        Me.variable6.Location = New System.Drawing.Point(0, 4)
        Me.variable6.Name = "variable6"
        Me.variable6.Size = New System.Drawing.Size(200, 16)
        Me.variable6.TabIndex = 0
        '
        'exposed6
        '
        Me.exposed6.Location = New System.Drawing.Point(208, 0)
        Me.exposed6.Name = "exposed6"
        Me.exposed6.Size = New System.Drawing.Size(96, 24)
        Me.exposed6.TabIndex = 1
        Me.exposed6.Text = "Exposed"
        '
        'unexposed6
        '
        Me.unexposed6.Location = New System.Drawing.Point(312, 0)
        Me.unexposed6.Name = "unexposed6"
        Me.unexposed6.Size = New System.Drawing.Size(112, 24)
        Me.unexposed6.TabIndex = 2
        Me.unexposed6.Text = "Unexposed"
        '
        'row7
        '
        Me.row7.BackColor = System.Drawing.Color.Transparent
        Me.row7.Controls.Add(Me.variable7)
        Me.row7.Controls.Add(Me.exposed7)
        Me.row7.Controls.Add(Me.unexposed7)
        Me.row7.Location = New System.Drawing.Point(16, 260)
        Me.row7.Name = "row7"
        Me.row7.Size = New System.Drawing.Size(424, 24)
        Me.row7.TabIndex = 8
        Me.row7.Visible = False
        '
        'variable7
        '
        Me.variable7.Location = New System.Drawing.Point(0, 4)
        Me.variable7.Name = "variable7"
        Me.variable7.Size = New System.Drawing.Size(200, 16)
        Me.variable7.TabIndex = 0
        '
        'exposed7
        '
        Me.exposed7.Location = New System.Drawing.Point(208, 0)
        Me.exposed7.Name = "exposed7"
        Me.exposed7.Size = New System.Drawing.Size(96, 24)
        Me.exposed7.TabIndex = 1
        Me.exposed7.Text = "Exposed"
        '
        'unexposed7
        '
        Me.unexposed7.Location = New System.Drawing.Point(312, 0)
        Me.unexposed7.Name = "unexposed7"
        Me.unexposed7.Size = New System.Drawing.Size(112, 24)
        Me.unexposed7.TabIndex = 2
        Me.unexposed7.Text = "Unexposed"
        '
        'row8
        '
        Me.row8.BackColor = System.Drawing.Color.Transparent
        Me.row8.Controls.Add(Me.variable8)
        Me.row8.Controls.Add(Me.exposed8)
        Me.row8.Controls.Add(Me.unexposed8)
        Me.row8.Location = New System.Drawing.Point(16, 288)
        Me.row8.Name = "row8"
        Me.row8.Size = New System.Drawing.Size(424, 24)
        Me.row8.TabIndex = 9
        Me.row8.Visible = False
        '
        'variable8
        '
        Me.variable8.Location = New System.Drawing.Point(0, 4)
        Me.variable8.Name = "variable8"
        Me.variable8.Size = New System.Drawing.Size(200, 16)
        Me.variable8.TabIndex = 0
        '
        'exposed8
        '
        Me.exposed8.Location = New System.Drawing.Point(208, 0)
        Me.exposed8.Name = "exposed8"
        Me.exposed8.Size = New System.Drawing.Size(96, 24)
        Me.exposed8.TabIndex = 1
        Me.exposed8.Text = "Exposed"
        '
        'unexposed8
        '
        Me.unexposed8.Location = New System.Drawing.Point(312, 0)
        Me.unexposed8.Name = "unexposed8"
        Me.unexposed8.Size = New System.Drawing.Size(112, 24)
        Me.unexposed8.TabIndex = 2
        Me.unexposed8.Text = "Unexposed"
        '
        'row9
        '
        Me.row9.BackColor = System.Drawing.Color.Transparent
        Me.row9.Controls.Add(Me.variable9)
        Me.row9.Controls.Add(Me.exposed9)
        Me.row9.Controls.Add(Me.unexposed9)
        Me.row9.Location = New System.Drawing.Point(16, 316)
        Me.row9.Name = "row9"
        Me.row9.Size = New System.Drawing.Size(424, 24)
        Me.row9.TabIndex = 10
        Me.row9.Visible = False
        '
        'variable9
        '
        Me.variable9.Location = New System.Drawing.Point(0, 4)
        Me.variable9.Name = "variable9"
        Me.variable9.Size = New System.Drawing.Size(200, 16)
        Me.variable9.TabIndex = 0
        '
        'exposed9
        '
        Me.exposed9.Location = New System.Drawing.Point(208, 0)
        Me.exposed9.Name = "exposed9"
        Me.exposed9.Size = New System.Drawing.Size(96, 24)
        Me.exposed9.TabIndex = 1
        Me.exposed9.Text = "Exposed"
        '
        'unexposed9
        '
        Me.unexposed9.Location = New System.Drawing.Point(312, 0)
        Me.unexposed9.Name = "unexposed9"
        Me.unexposed9.Size = New System.Drawing.Size(112, 24)
        Me.unexposed9.TabIndex = 2
        Me.unexposed9.Text = "Unexposed"
        '
        'ok
        '
        Me.ok.BackColor = System.Drawing.Color.DarkGreen
        Me.ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ok.Location = New System.Drawing.Point(296, 352)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(144, 40)
        Me.ok.TabIndex = 11
        Me.ok.Text = "Next >>"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.row0)
        Me.Panel1.Controls.Add(Me.row1)
        Me.Panel1.Controls.Add(Me.row2)
        Me.Panel1.Controls.Add(Me.row3)
        Me.Panel1.Controls.Add(Me.row4)
        Me.Panel1.Controls.Add(Me.row5)
        Me.Panel1.Controls.Add(Me.row6)
        Me.Panel1.Controls.Add(Me.row7)
        Me.Panel1.Controls.Add(Me.row8)
        Me.Panel1.Controls.Add(Me.row9)
        Me.Panel1.Controls.Add(Me.ok)
        Me.Panel1.Location = New System.Drawing.Point(32, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 408)
        Me.Panel1.TabIndex = 0
        '
        'HigherMeansGroups
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 472)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "HigherMeansGroups"
        Me.Text = "Groups with higher expected values"
        Me.row0.ResumeLayout(False)
        Me.row1.ResumeLayout(False)
        Me.row2.ResumeLayout(False)
        Me.row3.ResumeLayout(False)
        Me.row4.ResumeLayout(False)
        Me.row5.ResumeLayout(False)
        Me.row6.ResumeLayout(False)
        Me.row7.ResumeLayout(False)
        Me.row8.ResumeLayout(False)
        Me.row9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
