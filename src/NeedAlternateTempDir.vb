''' <summary>
''' Lets the user choose an alternate temporary directory and stores it in Main.AltTempDir.location.
''' Load fills the placeholders in the label text. Browse stores a path only if it is shorter than
''' Main.AltTempDir.lmax and passes IsWritableDirectory. Ok returns DialogResult.OK only once a
''' location has been stored, so Browse must succeed before the dialog can close with OK.
''' </summary>
Public Class NeedAlternateTempDir

    Private Sub NeedAlternateTempDir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both placeholders in the designer text are replaced, so the label shows the package name
        ' and the length limit.
        Me.Label1.Text = System.Text.RegularExpressions.Regex.Replace(System.Text.RegularExpressions.Regex.Replace( _
                                Me.Label1.Text, "_PKG_", Main.Pkg.Name), "_NCHARS_", CStr(Main.AltTempDir.lmax))
    End Sub

    Private Sub Browse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Browse.Click
        Dim dir2check As String
        Dim IsLengthOK As Boolean = False


        Me.FolderBrowserDialog1.ShowDialog()
        dir2check = Me.FolderBrowserDialog1.SelectedPath

        ' An empty path means nothing was selected, so every check is skipped and the stored
        ' location stays unchanged.
        If dir2check.Length > 0 Then


            ' The limit is strict. With lmax 50, a 49-character path passes and a 50-character
            ' path is rejected.
            If (dir2check.Length < Main.AltTempDir.lmax) Then IsLengthOK = True

            If IsLengthOK Then
                ' A path that fails either check is never stored, so any earlier valid choice is
                ' kept.
                If IsWritableDirectory(dir2check) Then
                    Main.AltTempDir.location = dir2check
                    lblAltTempDir.Text = dir2check
                Else
                    MsgBox("Selected directory (" & dir2check & ") is not writable.", MsgBoxStyle.Critical, Main.Pkg.Name & " temporary files")
                    Exit Sub
                End If
            Else
                MsgBox("Selected directory path (" & dir2check & ") is " & dir2check.Length & " characters long, which exceeds allowed length.", MsgBoxStyle.OkOnly, Main.Pkg.Name & " temporary files")
            End If

        End If
    End Sub

    Private Sub Ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ok.Click
        ' The dialog stays open until Browse has stored a path.
        If Not (Main.AltTempDir.location.Length > 0) Then
            MsgBox("Temporary directory not selected.", MsgBoxStyle.Critical, Main.Pkg.Name & " temporary files")
        Else
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Function IsWritableDirectory(ByVal path As String) As Boolean
        Dim dirInfo As New System.IO.DirectoryInfo(path)
        ' Besides the ReadOnly attribute, a file is created and removed to test the permissions.
        Dim isWritable As Boolean = Not ((dirInfo.Attributes And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly)
        If isWritable Then
            Try
                ' A random file name avoids overwriting an existing file in the chosen directory.
                Dim probe As String = System.IO.Path.Combine(path, System.IO.Path.GetRandomFileName())
                System.IO.File.Create(probe).Close()
                System.IO.File.Delete(probe)
            Catch ex As Exception
                ' Any failure to create or delete the probe file counts as not writable.
                isWritable = False
            End Try
        End If
        Return isWritable
    End Function

End Class
