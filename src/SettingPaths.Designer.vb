<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingPaths
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents R As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WinBugs As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents WinBUGSBrowse As System.Windows.Forms.Button
    Friend WithEvents RBrowse As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SettingPaths))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.R = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WinBugs = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Ok = New System.Windows.Forms.Button
        Me.WinBUGSBrowse = New System.Windows.Forms.Button
        Me.RBrowse = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'R
        '
        Me.R.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R.Location = New System.Drawing.Point(24, 208)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(288, 48)
        Me.R.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "R  (location of most recent version of R.exe)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(344, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "WinBugs  (location of most recent version of Winbugs*.exe, version 1.4 or later)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WinBugs
        '
        Me.WinBugs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.WinBugs.Location = New System.Drawing.Point(344, 208)
        Me.WinBugs.Name = "WinBugs"
        Me.WinBugs.Size = New System.Drawing.Size(288, 48)
        Me.WinBugs.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(24, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(600, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Please enter the following paths"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.MenuItem2.Text = "View Install Instructions (.html)"
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.Color.DarkGreen
        Me.Ok.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Ok.Location = New System.Drawing.Point(488, 272)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(136, 40)
        Me.Ok.TabIndex = 11
        Me.Ok.Text = "Ok >>"
        '
        'WinBUGSBrowse
        '
        Me.WinBUGSBrowse.AllowDrop = True
        Me.WinBUGSBrowse.BackColor = System.Drawing.Color.Gold
        Me.WinBUGSBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinBUGSBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinBUGSBrowse.Location = New System.Drawing.Point(344, 104)
        Me.WinBUGSBrowse.Name = "WinBUGSBrowse"
        Me.WinBUGSBrowse.Size = New System.Drawing.Size(288, 88)
        Me.WinBUGSBrowse.TabIndex = 12
        Me.WinBUGSBrowse.Text = "Drag-and-drop dektop icon or Click to browse"
        '
        'RBrowse
        '
        Me.RBrowse.AllowDrop = True
        Me.RBrowse.BackColor = System.Drawing.Color.Gold
        Me.RBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBrowse.Location = New System.Drawing.Point(24, 104)
        Me.RBrowse.Name = "RBrowse"
        Me.RBrowse.Size = New System.Drawing.Size(288, 88)
        Me.RBrowse.TabIndex = 13
        Me.RBrowse.Text = "Drag-and-drop dektop icon or Click to browse"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.RBrowse)
        Me.Panel1.Controls.Add(Me.Ok)
        Me.Panel1.Controls.Add(Me.WinBUGSBrowse)
        Me.Panel1.Controls.Add(Me.R)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.WinBugs)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(56, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 328)
        Me.Panel1.TabIndex = 14
        '
        'SettingPaths
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(768, 433)
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.MainMenu1
        Me.Name = "SettingPaths"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paths to R and WinBugs"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
