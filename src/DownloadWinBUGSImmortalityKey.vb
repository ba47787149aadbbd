''' <summary>
''' Tells the user that WinBUGS lacks its immortality key and points to the install manual.
''' </summary>
Public Class DownloadWinBUGSImmortalityKey

    Private Sub DownloadWinBUGSImmortalityKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Main.Pkg.Name & " " & Main.Pkg.CurrentVersion
    End Sub

    Private Sub lnkInstallManual_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkInstallManual.LinkClicked
        OpenWithDefaultProgram(Main.InstallManual)
    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
