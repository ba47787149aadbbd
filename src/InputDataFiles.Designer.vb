Partial Class InputDataFiles
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents start As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Browse2InputDataFileUnclassified As System.Windows.Forms.Button
    Friend WithEvents InputDataFileUnclassified As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents InputDataFileUnexposed As System.Windows.Forms.LinkLabel
    Friend WithEvents InputDataFileExposed As System.Windows.Forms.LinkLabel
    Friend WithEvents Browse2InputDataFileUnexposed As System.Windows.Forms.Button
    Friend WithEvents Browse2InputDataFileExposed As System.Windows.Forms.Button
    Friend WithEvents inputUnclassified As System.Windows.Forms.Label
    Friend WithEvents inputUnexposed As System.Windows.Forms.Label
    Friend WithEvents inputExposed As System.Windows.Forms.Label
    Friend WithEvents unclassified As System.Windows.Forms.Label
    Friend WithEvents unexposed As System.Windows.Forms.Label
    Friend WithEvents exposed As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(InputDataFiles))
        Me.Browse2InputDataFileUnclassified = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.inputUnclassified = New System.Windows.Forms.Label
        Me.start = New System.Windows.Forms.Button
        Me.InputDataFileUnclassified = New System.Windows.Forms.LinkLabel
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.InputDataFileUnexposed = New System.Windows.Forms.LinkLabel
        Me.inputUnexposed = New System.Windows.Forms.Label
        Me.Browse2InputDataFileUnexposed = New System.Windows.Forms.Button
        Me.InputDataFileExposed = New System.Windows.Forms.LinkLabel
        Me.inputExposed = New System.Windows.Forms.Label
        Me.Browse2InputDataFileExposed = New System.Windows.Forms.Button
        Me.unclassified = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.unexposed = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.exposed = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Browse2InputDataFileUnclassified
        '
        Me.Browse2InputDataFileUnclassified.AllowDrop = True
        Me.Browse2InputDataFileUnclassified.BackColor = System.Drawing.Color.ForestGreen
        Me.Browse2InputDataFileUnclassified.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse2InputDataFileUnclassified.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Browse2InputDataFileUnclassified.Location = New System.Drawing.Point(40, 80)
        Me.Browse2InputDataFileUnclassified.Name = "Browse2InputDataFileUnclassified"
        Me.Browse2InputDataFileUnclassified.Size = New System.Drawing.Size(96, 32)
        Me.Browse2InputDataFileUnclassified.TabIndex = 1
        Me.Browse2InputDataFileUnclassified.Text = "Browse..."
        '
        'OpenFileDialog1
        '
        '
        'inputUnclassified
        '
        Me.inputUnclassified.AllowDrop = True
        Me.inputUnclassified.ForeColor = System.Drawing.Color.DarkGreen
        Me.inputUnclassified.Location = New System.Drawing.Point(144, 80)
        Me.inputUnclassified.Name = "inputUnclassified"
        Me.inputUnclassified.Size = New System.Drawing.Size(96, 16)
        Me.inputUnclassified.TabIndex = 1
        Me.inputUnclassified.Text = "Input data file:"
        '
        'start
        '
        Me.start.BackColor = System.Drawing.Color.DarkGreen
        Me.start.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.start.Location = New System.Drawing.Point(488, 384)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(112, 40)
        Me.start.TabIndex = 4
        Me.start.Text = "Next >>"
        '
        'InputDataFileUnclassified
        '
        Me.InputDataFileUnclassified.AllowDrop = True
        Me.InputDataFileUnclassified.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InputDataFileUnclassified.Location = New System.Drawing.Point(144, 96)
        Me.InputDataFileUnclassified.Name = "InputDataFileUnclassified"
        Me.InputDataFileUnclassified.Size = New System.Drawing.Size(456, 32)
        Me.InputDataFileUnclassified.TabIndex = 4
        Me.InputDataFileUnclassified.VisitedLinkColor = System.Drawing.Color.Teal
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
        Me.MenuItem2.Text = "Instructions Manual (.pdf)"
        '
        'InputDataFileUnexposed
        '
        Me.InputDataFileUnexposed.AllowDrop = True
        Me.InputDataFileUnexposed.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InputDataFileUnexposed.Location = New System.Drawing.Point(144, 208)
        Me.InputDataFileUnexposed.Name = "InputDataFileUnexposed"
        Me.InputDataFileUnexposed.Size = New System.Drawing.Size(456, 32)
        Me.InputDataFileUnexposed.TabIndex = 7
        Me.InputDataFileUnexposed.VisitedLinkColor = System.Drawing.Color.Teal
        '
        'inputUnexposed
        '
        Me.inputUnexposed.AllowDrop = True
        Me.inputUnexposed.ForeColor = System.Drawing.Color.DarkGreen
        Me.inputUnexposed.Location = New System.Drawing.Point(144, 192)
        Me.inputUnexposed.Name = "inputUnexposed"
        Me.inputUnexposed.Size = New System.Drawing.Size(96, 16)
        Me.inputUnexposed.TabIndex = 6
        Me.inputUnexposed.Text = "Input data file:"
        '
        'Browse2InputDataFileUnexposed
        '
        Me.Browse2InputDataFileUnexposed.AllowDrop = True
        Me.Browse2InputDataFileUnexposed.BackColor = System.Drawing.Color.ForestGreen
        Me.Browse2InputDataFileUnexposed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse2InputDataFileUnexposed.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Browse2InputDataFileUnexposed.Location = New System.Drawing.Point(40, 192)
        Me.Browse2InputDataFileUnexposed.Name = "Browse2InputDataFileUnexposed"
        Me.Browse2InputDataFileUnexposed.Size = New System.Drawing.Size(96, 32)
        Me.Browse2InputDataFileUnexposed.TabIndex = 2
        Me.Browse2InputDataFileUnexposed.Text = "Browse..."
        '
        'InputDataFileExposed
        '
        Me.InputDataFileExposed.AllowDrop = True
        Me.InputDataFileExposed.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InputDataFileExposed.Location = New System.Drawing.Point(144, 320)
        Me.InputDataFileExposed.Name = "InputDataFileExposed"
        Me.InputDataFileExposed.Size = New System.Drawing.Size(456, 32)
        Me.InputDataFileExposed.TabIndex = 10
        Me.InputDataFileExposed.VisitedLinkColor = System.Drawing.Color.Teal
        '
        'inputExposed
        '
        Me.inputExposed.AllowDrop = True
        Me.inputExposed.ForeColor = System.Drawing.Color.DarkGreen
        Me.inputExposed.Location = New System.Drawing.Point(144, 304)
        Me.inputExposed.Name = "inputExposed"
        Me.inputExposed.Size = New System.Drawing.Size(96, 16)
        Me.inputExposed.TabIndex = 9
        Me.inputExposed.Text = "Input data file:"
        '
        'Browse2InputDataFileExposed
        '
        Me.Browse2InputDataFileExposed.AllowDrop = True
        Me.Browse2InputDataFileExposed.BackColor = System.Drawing.Color.ForestGreen
        Me.Browse2InputDataFileExposed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse2InputDataFileExposed.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Browse2InputDataFileExposed.Location = New System.Drawing.Point(40, 304)
        Me.Browse2InputDataFileExposed.Name = "Browse2InputDataFileExposed"
        Me.Browse2InputDataFileExposed.Size = New System.Drawing.Size(96, 32)
        Me.Browse2InputDataFileExposed.TabIndex = 3
        Me.Browse2InputDataFileExposed.Text = "Browse..."
        '
        'unclassified
        '
        Me.unclassified.AllowDrop = True
        Me.unclassified.BackColor = System.Drawing.Color.Transparent
        Me.unclassified.Cursor = System.Windows.Forms.Cursors.Hand
        Me.unclassified.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unclassified.ForeColor = System.Drawing.Color.DarkGreen
        Me.unclassified.Location = New System.Drawing.Point(40, 40)
        Me.unclassified.Name = "unclassified"
        Me.unclassified.Size = New System.Drawing.Size(152, 24)
        Me.unclassified.TabIndex = 19
        Me.unclassified.Text = "Unclassified"
        Me.unclassified.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Location = New System.Drawing.Point(40, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(560, 8)
        Me.Panel1.TabIndex = 20
        '
        'unexposed
        '
        Me.unexposed.AllowDrop = True
        Me.unexposed.BackColor = System.Drawing.Color.Transparent
        Me.unexposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.unexposed.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unexposed.ForeColor = System.Drawing.Color.DarkGreen
        Me.unexposed.Location = New System.Drawing.Point(40, 152)
        Me.unexposed.Name = "unexposed"
        Me.unexposed.Size = New System.Drawing.Size(152, 24)
        Me.unexposed.TabIndex = 21
        Me.unexposed.Text = "Unexposed"
        Me.unexposed.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gold
        Me.Panel2.Location = New System.Drawing.Point(40, 144)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(560, 8)
        Me.Panel2.TabIndex = 22
        '
        'exposed
        '
        Me.exposed.AllowDrop = True
        Me.exposed.BackColor = System.Drawing.Color.Transparent
        Me.exposed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.exposed.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exposed.ForeColor = System.Drawing.Color.DarkGreen
        Me.exposed.Location = New System.Drawing.Point(40, 264)
        Me.exposed.Name = "exposed"
        Me.exposed.Size = New System.Drawing.Size(152, 24)
        Me.exposed.TabIndex = 23
        Me.exposed.Text = "Exposed"
        Me.exposed.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gold
        Me.Panel3.Location = New System.Drawing.Point(40, 256)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(560, 8)
        Me.Panel3.TabIndex = 24
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Moccasin
        Me.Panel4.Controls.Add(Me.unclassified)
        Me.Panel4.Controls.Add(Me.Browse2InputDataFileUnexposed)
        Me.Panel4.Controls.Add(Me.InputDataFileUnclassified)
        Me.Panel4.Controls.Add(Me.start)
        Me.Panel4.Controls.Add(Me.inputUnclassified)
        Me.Panel4.Controls.Add(Me.exposed)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Browse2InputDataFileExposed)
        Me.Panel4.Controls.Add(Me.unexposed)
        Me.Panel4.Controls.Add(Me.Browse2InputDataFileUnclassified)
        Me.Panel4.Controls.Add(Me.inputExposed)
        Me.Panel4.Controls.Add(Me.InputDataFileExposed)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.inputUnexposed)
        Me.Panel4.Controls.Add(Me.InputDataFileUnexposed)
        Me.Panel4.Location = New System.Drawing.Point(48, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(640, 488)
        Me.Panel4.TabIndex = 25
        '
        'InputDataFiles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(752, 641)
        Me.Controls.Add(Me.Panel4)
        Me.Menu = Me.MainMenu1
        Me.Name = "InputDataFiles"
        Me.Text = "InputDataFiles"
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
