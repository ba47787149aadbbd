<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Welcome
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
    Friend WithEvents lblPkgName As System.Windows.Forms.Label
    Friend WithEvents version As System.Windows.Forms.Label
    Friend WithEvents start As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPkgName = New System.Windows.Forms.Label
        Me.version = New System.Windows.Forms.Label
        Me.start = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPkgName
        '
        Me.lblPkgName.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPkgName.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblPkgName.Location = New System.Drawing.Point(24, 24)
        Me.lblPkgName.Name = "lblPkgName"
        Me.lblPkgName.Size = New System.Drawing.Size(400, 56)
        Me.lblPkgName.TabIndex = 0
        Me.lblPkgName.Text = "PkgName"
        '
        'version
        '
        Me.version.ForeColor = System.Drawing.Color.DarkGreen
        Me.version.Location = New System.Drawing.Point(32, 88)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(392, 23)
        Me.version.TabIndex = 1
        Me.version.Text = "version"
        '
        'start
        '
        Me.start.BackColor = System.Drawing.Color.DarkGreen
        Me.start.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.start.Location = New System.Drawing.Point(264, 160)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(160, 48)
        Me.start.TabIndex = 2
        Me.start.Text = "Start >>"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.lblPkgName)
        Me.Panel1.Controls.Add(Me.version)
        Me.Panel1.Controls.Add(Me.start)
        Me.Panel1.Location = New System.Drawing.Point(40, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(448, 232)
        Me.Panel1.TabIndex = 0
        '
        'Welcome
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(528, 312)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Welcome"
        Me.Text = "Welcome"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
