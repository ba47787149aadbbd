' Shows an error window whose title carries the package name and current version. Its two link
' labels open the file paths they display in their default programs, and its Ok button ends the
' application.
Option Strict On

Public Class ErrorMsg

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub logfile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles logfile.LinkClicked
        OpenWithDefaultProgram(logfile.Text)
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        End
    End Sub

    Private Sub MainOutputFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MainOutputFile.LinkClicked
        OpenWithDefaultProgram(MainOutputFile.Text)
    End Sub

    Private Sub ErrorMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Main.Pkg.Name & " " & Main.Pkg.CurrentVersion
    End Sub
End Class
