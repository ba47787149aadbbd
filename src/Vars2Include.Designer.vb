<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vars2Include
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnIDVariable As System.Windows.Forms.Button
    Friend WithEvents btnXVariable As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbXVariables As System.Windows.Forms.ListBox
    Friend WithEvents cbNoIDVariable As System.Windows.Forms.CheckBox
    Friend WithEvents lbVariablesList As System.Windows.Forms.ListBox
    Friend WithEvents lbIDVar As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblClearIDVar As System.Windows.Forms.Label
    Friend WithEvents lblClearXVariables As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Vars2Include))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnNext = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbNoIDVariable = New System.Windows.Forms.CheckBox
        Me.lblClearIDVar = New System.Windows.Forms.Label
        Me.lblClearXVariables = New System.Windows.Forms.Label
        Me.lbXVariables = New System.Windows.Forms.ListBox
        Me.lbIDVar = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnXVariable = New System.Windows.Forms.Button
        Me.btnIDVariable = New System.Windows.Forms.Button
        Me.lbVariablesList = New System.Windows.Forms.ListBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.btnNext)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cbNoIDVariable)
        Me.Panel1.Controls.Add(Me.lblClearIDVar)
        Me.Panel1.Controls.Add(Me.lblClearXVariables)
        Me.Panel1.Controls.Add(Me.lbXVariables)
        Me.Panel1.Controls.Add(Me.lbIDVar)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnXVariable)
        Me.Panel1.Controls.Add(Me.btnIDVariable)
        Me.Panel1.Controls.Add(Me.lbVariablesList)
        Me.Panel1.Location = New System.Drawing.Point(72, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(496, 392)
        Me.Panel1.TabIndex = 0
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.DarkGreen
        Me.btnNext.Enabled = False
        Me.btnNext.Font = New System.Drawing.Font("Felix Titling", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnNext.Location = New System.Drawing.Point(328, 312)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(120, 56)
        Me.btnNext.TabIndex = 23
        Me.btnNext.Text = "Next >>"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(264, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "X Variable"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(264, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "ID Variable"
        '
        'cbNoIDVariable
        '
        Me.cbNoIDVariable.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbNoIDVariable.Location = New System.Drawing.Point(264, 88)
        Me.cbNoIDVariable.Name = "cbNoIDVariable"
        Me.cbNoIDVariable.Size = New System.Drawing.Size(152, 32)
        Me.cbNoIDVariable.TabIndex = 12
        Me.cbNoIDVariable.Text = "There is no ID variable (one row = one subject)"
        '
        'lblClearIDVar
        '
        Me.lblClearIDVar.BackColor = System.Drawing.Color.Transparent
        Me.lblClearIDVar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClearIDVar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClearIDVar.ForeColor = System.Drawing.Color.Teal
        Me.lblClearIDVar.Location = New System.Drawing.Point(416, 88)
        Me.lblClearIDVar.Name = "lblClearIDVar"
        Me.lblClearIDVar.Size = New System.Drawing.Size(32, 16)
        Me.lblClearIDVar.TabIndex = 11
        Me.lblClearIDVar.Text = "Clear"
        Me.lblClearIDVar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblClearXVariables
        '
        Me.lblClearXVariables.BackColor = System.Drawing.Color.Transparent
        Me.lblClearXVariables.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClearXVariables.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClearXVariables.ForeColor = System.Drawing.Color.Teal
        Me.lblClearXVariables.Location = New System.Drawing.Point(408, 272)
        Me.lblClearXVariables.Name = "lblClearXVariables"
        Me.lblClearXVariables.Size = New System.Drawing.Size(40, 16)
        Me.lblClearXVariables.TabIndex = 10
        Me.lblClearXVariables.Text = "Clear"
        Me.lblClearXVariables.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbXVariables
        '
        Me.lbXVariables.Location = New System.Drawing.Point(264, 152)
        Me.lbXVariables.Name = "lbXVariables"
        Me.lbXVariables.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lbXVariables.Size = New System.Drawing.Size(184, 121)
        Me.lbXVariables.TabIndex = 9
        '
        'lbIDVar
        '
        Me.lbIDVar.Location = New System.Drawing.Point(264, 56)
        Me.lbIDVar.Name = "lbIDVar"
        Me.lbIDVar.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lbIDVar.Size = New System.Drawing.Size(184, 30)
        Me.lbIDVar.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(48, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ID Variable"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(160, 304)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "X Variable"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnXVariable
        '
        Me.btnXVariable.BackColor = System.Drawing.Color.Goldenrod
        Me.btnXVariable.Enabled = False
        Me.btnXVariable.Font = New System.Drawing.Font("Wingdings", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnXVariable.Location = New System.Drawing.Point(160, 320)
        Me.btnXVariable.Name = "btnXVariable"
        Me.btnXVariable.Size = New System.Drawing.Size(72, 48)
        Me.btnXVariable.TabIndex = 5
        Me.btnXVariable.Text = "î"
        '
        'btnIDVariable
        '
        Me.btnIDVariable.BackColor = System.Drawing.Color.Goldenrod
        Me.btnIDVariable.Enabled = False
        Me.btnIDVariable.Font = New System.Drawing.Font("Wingdings", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnIDVariable.Location = New System.Drawing.Point(48, 320)
        Me.btnIDVariable.Name = "btnIDVariable"
        Me.btnIDVariable.Size = New System.Drawing.Size(72, 48)
        Me.btnIDVariable.TabIndex = 4
        Me.btnIDVariable.Text = "ì"
        '
        'lbVariablesList
        '
        Me.lbVariablesList.Location = New System.Drawing.Point(48, 40)
        Me.lbVariablesList.Name = "lbVariablesList"
        Me.lbVariablesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbVariablesList.Size = New System.Drawing.Size(184, 238)
        Me.lbVariablesList.TabIndex = 3
        '
        'Vars2Include
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(632, 597)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Vars2Include"
        Me.Text = "Variables List"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
