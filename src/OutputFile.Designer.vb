Partial Class OutputFile
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents start As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOutputFile As System.Windows.Forms.Label
    Friend WithEvents BrowseOutputDataFile As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nlpp As System.Windows.Forms.ComboBox
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Help As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OutputFile))
        Me.start = New System.Windows.Forms.Button
        Me.BrowseOutputDataFile = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.lblOutputFile = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.nlpp = New System.Windows.Forms.ComboBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Help = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'start
        '
        Me.start.BackColor = System.Drawing.Color.DarkGreen
        Me.start.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.start.Location = New System.Drawing.Point(568, 216)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(112, 40)
        Me.start.TabIndex = 3
        Me.start.Text = "Next >>"
        '
        'BrowseOutputDataFile
        '
        Me.BrowseOutputDataFile.BackColor = System.Drawing.Color.ForestGreen
        Me.BrowseOutputDataFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseOutputDataFile.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BrowseOutputDataFile.Location = New System.Drawing.Point(32, 80)
        Me.BrowseOutputDataFile.Name = "BrowseOutputDataFile"
        Me.BrowseOutputDataFile.Size = New System.Drawing.Size(96, 32)
        Me.BrowseOutputDataFile.TabIndex = 1
        Me.BrowseOutputDataFile.Text = "Browse..."
        '
        'lblOutputFile
        '
        Me.lblOutputFile.Location = New System.Drawing.Point(136, 96)
        Me.lblOutputFile.Name = "lblOutputFile"
        Me.lblOutputFile.Size = New System.Drawing.Size(464, 48)
        Me.lblOutputFile.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(136, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Main Output File:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(496, 23)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Please select main output file location"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gold
        Me.Button1.Font = New System.Drawing.Font("Felix Titling", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(608, 88)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 40)
        Me.Button1.TabIndex = 9
        Me.Button1.TabStop = False
        Me.Button1.Text = "More..."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(256, 48)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Select the number of subjects on each page in reporting  Individual Exposure Prob" & _
    "abilities"
        '
        'nlpp
        '
        Me.nlpp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nlpp.Items.AddRange(New Object() {"20", "30", "40", "50", "75", "100"})
        Me.nlpp.Location = New System.Drawing.Point(280, 200)
        Me.nlpp.Name = "nlpp"
        Me.nlpp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nlpp.Size = New System.Drawing.Size(72, 21)
        Me.nlpp.TabIndex = 2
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.nlpp)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BrowseOutputDataFile)
        Me.Panel1.Controls.Add(Me.start)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblOutputFile)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(48, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 296)
        Me.Panel1.TabIndex = 12
        '
        'OutputFile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(808, 433)
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.MainMenu1
        Me.Name = "OutputFile"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Output file location"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
