' A dialog collects the paths to the R and WinBUGS executables into the R and WinBugs text boxes.
' A path can be chosen with a file dialog or by dropping a file onto the matching browse button.
' Ok closes the dialog with OK only when both boxes hold text, and the caller then reads the paths
' from the boxes. Dropped files are rejected when their name ends in .lnk. IsShortcut instead asks
' the Windows shell whether a file is a link.
Imports System.IO
Imports Microsoft.Win32
Imports VB_Exposure.Main
Imports Shell32

Public Class SettingPaths
    Inherits System.Windows.Forms.Form

    Private Sub WinBugsBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinBUGSBrowse.Click
        OpenFileDialog2.Filter = "Executable files (*.exe)|*.exe"
        OpenFileDialog2.ShowDialog()
        ' The dialog's return value is not checked, so only an empty FileName stops the text box
        ' from being overwritten.
        If OpenFileDialog2.FileName = String.Empty Then Return
        WinBugs.Text = OpenFileDialog2.FileName


    End Sub


    Private Sub RBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBrowse.Click
        OpenFileDialog1.Filter = "Executable files (*.exe)|*.exe"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = String.Empty Then Return
        R.Text = OpenFileDialog1.FileName

    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click

        ' Only the lengths are tested, so a path of spaces or one that does not exist still
        ' passes.
        If R.Text.Length = 0 Or WinBugs.Text.Length = 0 Then
            MsgBox("Paths to R and WinBUGS must both be specified.")
            Exit Sub
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        OpenWithDefaultProgram(InstallManual)
    End Sub

    Private Sub Browse_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WinBUGSBrowse.DragEnter, RBrowse.DragEnter
        ' Any other data leaves Effect at None, which refuses the drop so the DragDrop handlers
        ' never run.
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub RBrowse_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RBrowse.DragDrop
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            Dim fileNames() As String
            ' Only the first of several dropped files is used. The extension is lower-cased, so
            ' ".LNK" is rejected too, while any other extension is accepted as is.
            fileNames = e.Data.GetData(DataFormats.FileDrop)


            If Path.GetExtension(fileNames(0)).ToLower = ".lnk" Then
                MsgBox("Sorry, shortcuts are not allowed." & vbCrLf & vbCrLf & "Please drag-and-drop the relevant .exe file onto button or click it to browse to .exe file.", MsgBoxStyle.Exclamation, "Shortcuts not allowed")



                Exit Sub
            Else
                R.Text = fileNames(0)

            End If
        End If

    End Sub

    Private Sub WinBUGSBrowse_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WinBUGSBrowse.DragDrop
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            Dim fileNames() As String
            fileNames = e.Data.GetData(DataFormats.FileDrop)


            If Path.GetExtension(fileNames(0)).ToLower = ".lnk" Then
                MsgBox("Sorry, shortcuts are not allowed." & vbCrLf & vbCrLf & "Please drag-and-drop the relevant .exe file onto button or click it to browse to .exe file.", MsgBoxStyle.Exclamation, "Shortcuts not allowed")
                Exit Sub
            Else
                WinBugs.Text = fileNames(0)

            End If
        End If
    End Sub


    ''' <summary>
    ''' Returns False for a missing file. Otherwise it opens the file's folder through the Shell32
    ''' namespace, parses the file name there and returns the shell's IsLink flag. The result
    ''' therefore does not depend on the extension.
    ''' </summary>
    Private Function IsShortcut(ByVal strPath As String) As Boolean

        If Not File.Exists(strPath) Then Return False

        Dim strFile As String = Path.GetDirectoryName(strPath)
        Dim strLink As String = Path.GetFileName(strPath)

        Dim shell As New ShellClass

        Dim dir As Folder = shell.NameSpace(strFile)
        Dim link As FolderItem = dir.ParseName(strLink)

        Return link.IsLink

    End Function

End Class
