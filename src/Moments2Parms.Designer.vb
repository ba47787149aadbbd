Partial Class Moments2Parms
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents mu As System.Windows.Forms.TextBox
    Friend WithEvents sigma As System.Windows.Forms.TextBox
    Friend WithEvents parmLabel As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Moments2Parms))
        Me.Label1 = New System.Windows.Forms.Label
        Me.parmLabel = New System.Windows.Forms.Label
        Me.mu = New System.Windows.Forms.TextBox
        Me.sigma = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Clear = New System.Windows.Forms.Button
        Me.Ok = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter moments of prior beta distributions for"
        '
        'parmLabel
        '
        Me.parmLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.parmLabel.Location = New System.Drawing.Point(32, 48)
        Me.parmLabel.Name = "parmLabel"
        Me.parmLabel.Size = New System.Drawing.Size(216, 24)
        Me.parmLabel.TabIndex = 1
        '
        'mu
        '
        Me.mu.Location = New System.Drawing.Point(32, 112)
        Me.mu.Name = "mu"
        Me.mu.Size = New System.Drawing.Size(104, 20)
        Me.mu.TabIndex = 1
        Me.mu.Text = ""
        '
        'sigma
        '
        Me.sigma.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sigma.Location = New System.Drawing.Point(168, 112)
        Me.sigma.Name = "sigma"
        Me.sigma.Size = New System.Drawing.Size(104, 20)
        Me.sigma.TabIndex = 2
        Me.sigma.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "mean"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(168, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "s.d."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label5.Location = New System.Drawing.Point(88, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "m"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label6.Location = New System.Drawing.Point(256, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "s"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(32, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "(leave empty cells to ignore)"
        '
        'Clear
        '
        Me.Clear.BackColor = System.Drawing.Color.Gold
        Me.Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear.Location = New System.Drawing.Point(296, 112)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(56, 24)
        Me.Clear.TabIndex = 3
        Me.Clear.TabStop = False
        Me.Clear.Text = "<< Clear"
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.Color.DarkGreen
        Me.Ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Ok.Location = New System.Drawing.Point(216, 184)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(136, 40)
        Me.Ok.TabIndex = 3
        Me.Ok.Text = "Ok >>"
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
        Me.MenuItem2.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.MenuItem2.Text = "Instructions Manual (.pdf)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Clear)
        Me.Panel1.Controls.Add(Me.mu)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.sigma)
        Me.Panel1.Controls.Add(Me.Ok)
        Me.Panel1.Controls.Add(Me.parmLabel)
        Me.Panel1.Location = New System.Drawing.Point(48, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 256)
        Me.Panel1.TabIndex = 9
        '
        'Moments2Parms
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(480, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Menu = Me.MainMenu1
        Me.Name = "Moments2Parms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Computing beta distribution parameters from its moments "
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
