<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Warning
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
    Friend WithEvents Back As System.Windows.Forms.Button
    Friend WithEvents EndSession As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Back = New System.Windows.Forms.Button
        Me.EndSession = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Are you sure you want to end this session? The problem description entered so far" & _
            " will be lost."
        '
        'Back
        '
        Me.Back.BackColor = System.Drawing.Color.DarkGreen
        Me.Back.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Back.Location = New System.Drawing.Point(24, 96)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(148, 40)
        Me.Back.TabIndex = 1
        Me.Back.Text = "<< Back"
        '
        'EndSession
        '
        Me.EndSession.BackColor = System.Drawing.Color.DarkGreen
        Me.EndSession.Font = New System.Drawing.Font("Felix Titling", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSession.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.EndSession.Location = New System.Drawing.Point(212, 96)
        Me.EndSession.Name = "EndSession"
        Me.EndSession.Size = New System.Drawing.Size(148, 40)
        Me.EndSession.TabIndex = 2
        Me.EndSession.Text = "End session"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Back)
        Me.Panel1.Controls.Add(Me.EndSession)
        Me.Panel1.Location = New System.Drawing.Point(32, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 160)
        Me.Panel1.TabIndex = 0
        '
        'Warning
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 224)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Warning"
        Me.Text = "Warning"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
