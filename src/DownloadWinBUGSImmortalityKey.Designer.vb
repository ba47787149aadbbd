<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DownloadWinBUGSImmortalityKey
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
    Friend WithEvents lnkInstallManual As System.Windows.Forms.LinkLabel
    Friend WithEvents Ok As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lnkInstallManual = New System.Windows.Forms.LinkLabel
        Me.Ok = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 88)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "WinBUGS still lacks its immortality key. This free key must be installed before W" & _
            "inBUGS runs without a time limit."
        '
        'lnkInstallManual
        '
        Me.lnkInstallManual.LinkColor = System.Drawing.Color.Navy
        Me.lnkInstallManual.Location = New System.Drawing.Point(24, 120)
        Me.lnkInstallManual.Name = "lnkInstallManual"
        Me.lnkInstallManual.Size = New System.Drawing.Size(416, 23)
        Me.lnkInstallManual.TabIndex = 1
        Me.lnkInstallManual.TabStop = True
        Me.lnkInstallManual.Text = "How to get and install the key (install instructions)"
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.Color.DarkGreen
        Me.Ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Ok.Location = New System.Drawing.Point(328, 248)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(160, 48)
        Me.Ok.TabIndex = 2
        Me.Ok.Text = "Close"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lnkInstallManual)
        Me.Panel1.Location = New System.Drawing.Point(24, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 168)
        Me.Panel1.TabIndex = 0
        '
        'DownloadWinBUGSImmortalityKey
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(512, 320)
        Me.Controls.Add(Me.Ok)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "DownloadWinBUGSImmortalityKey"
        Me.Text = "PkgName"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
