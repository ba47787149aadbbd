<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prevalence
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPrevious As System.Windows.Forms.Label
    Friend WithEvents a As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents lblPrior As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents listboxPrevious As System.Windows.Forms.ListBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Help As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents momentstoparms As System.Windows.Forms.Button
    Friend WithEvents alpha As System.Windows.Forms.TextBox
    Friend WithEvents beta As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Prevalence))
        Me.ok = New System.Windows.Forms.Button
        Me.alpha = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.beta = New System.Windows.Forms.TextBox
        Me.lblPrevious = New System.Windows.Forms.Label
        Me.listboxPrevious = New System.Windows.Forms.ListBox
        Me.a = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblPrior = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Help = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.momentstoparms = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ok
        '
        Me.ok.BackColor = System.Drawing.Color.DarkGreen
        Me.ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ok.Location = New System.Drawing.Point(240, 336)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(112, 32)
        Me.ok.TabIndex = 3
        Me.ok.Text = "Next >>"
        '
        'alpha
        '
        Me.alpha.Location = New System.Drawing.Point(32, 104)
        Me.alpha.Name = "alpha"
        Me.alpha.TabIndex = 1
        Me.alpha.Text = ""
        Me.alpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 32)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Please enter Prevalence prior parameters"
        '
        'beta
        '
        Me.beta.Location = New System.Drawing.Point(152, 104)
        Me.beta.Name = "beta"
        Me.beta.TabIndex = 2
        Me.beta.Text = ""
        Me.beta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrevious
        '
        Me.lblPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrevious.Location = New System.Drawing.Point(32, 208)
        Me.lblPrevious.Name = "lblPrevious"
        Me.lblPrevious.Size = New System.Drawing.Size(176, 16)
        Me.lblPrevious.TabIndex = 11
        Me.lblPrevious.Text = "Previous prevalence priors used"
        '
        'listboxPrevious
        '
        Me.listboxPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxPrevious.Location = New System.Drawing.Point(32, 232)
        Me.listboxPrevious.Name = "listboxPrevious"
        Me.listboxPrevious.Size = New System.Drawing.Size(320, 82)
        Me.listboxPrevious.TabIndex = 12
        Me.listboxPrevious.TabStop = False
        '
        'a
        '
        Me.a.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.a.Location = New System.Drawing.Point(88, 80)
        Me.a.Name = "a"
        Me.a.Size = New System.Drawing.Size(40, 16)
        Me.a.TabIndex = 13
        Me.a.Text = "a"
        Me.a.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.Location = New System.Drawing.Point(208, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "b"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblPrior
        '
        Me.lblPrior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior.Location = New System.Drawing.Point(32, 168)
        Me.lblPrior.Name = "lblPrior"
        Me.lblPrior.Size = New System.Drawing.Size(320, 20)
        Me.lblPrior.TabIndex = 3
        Me.lblPrior.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(320, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Prior label"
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
        'momentstoparms
        '
        Me.momentstoparms.BackColor = System.Drawing.Color.Gold
        Me.momentstoparms.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.momentstoparms.Location = New System.Drawing.Point(264, 96)
        Me.momentstoparms.Name = "momentstoparms"
        Me.momentstoparms.Size = New System.Drawing.Size(88, 24)
        Me.momentstoparms.TabIndex = 17
        Me.momentstoparms.TabStop = False
        Me.momentstoparms.Text = "(a,b) <-> (m,s)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ok)
        Me.Panel1.Controls.Add(Me.alpha)
        Me.Panel1.Controls.Add(Me.momentstoparms)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.beta)
        Me.Panel1.Controls.Add(Me.lblPrevious)
        Me.Panel1.Controls.Add(Me.listboxPrevious)
        Me.Panel1.Controls.Add(Me.a)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblPrior)
        Me.Panel1.Location = New System.Drawing.Point(48, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 416)
        Me.Panel1.TabIndex = 18
        '
        'Prevalence
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(480, 529)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu = Me.MainMenu1
        Me.Name = "Prevalence"
        Me.Text = "Prevalence"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
