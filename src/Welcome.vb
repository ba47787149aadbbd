''' <summary>
''' First step of the problem description. The caller fills version before showing it.
''' </summary>
Public Class Welcome

    Private Sub Welcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblPkgName.Text = Main.Pkg.Name
    End Sub

    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
