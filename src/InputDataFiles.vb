' Collects the paths of three CSV input files (Unclassified, Unexposed and Exposed subjects) in a
' modal dialog. Each path can be set by a browse button or by dropping a file onto a group of
' controls, and it is held only in the Text of the matching link label. Clicking a link label
' passes its path to OpenWithDefaultProgram. The start button checks the three paths through
' ValidatedParms and closes the dialog with OK only when that check passes, so the caller reads
' the paths from the link labels afterwards.
Option Strict Off
Option Explicit On
Public Class InputDataFiles

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Browse2InputDataFileUnclassified_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs _
    ) Handles Browse2InputDataFileUnclassified.Click

        ' OpenFileDialog1 is shared by all three browse buttons, so each handler sets its own
        ' Filter and Title before showing it. A cancelled dialog leaves the current path
        ' unchanged.
        OpenFileDialog1.Filter = "Comma-separated values files (*.csv)|*.csv"
        OpenFileDialog1.Title = "Open Unclassified subjects data file"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            InputDataFileUnclassified.Text = OpenFileDialog1.FileName()
        End If

    End Sub

    Private Sub Browse2InputDataFileUnexposed_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs _
    ) Handles Browse2InputDataFileUnexposed.Click

        OpenFileDialog1.Filter = "Comma-separated values files (*.csv)|*.csv"
        OpenFileDialog1.Title = "Open Unexposed subjects data file"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            InputDataFileUnexposed.Text = OpenFileDialog1.FileName()
        End If

    End Sub


    Private Sub Browse2InputDataFileExposed_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs _
    ) Handles Browse2InputDataFileExposed.Click

        OpenFileDialog1.Filter = "Comma-separated values files (*.csv)|*.csv"
        OpenFileDialog1.Title = "Open Exposed subjects data file"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            InputDataFileExposed.Text = OpenFileDialog1.FileName()
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the paths are usable and shows one error box otherwise. Only the
    ''' Unclassified path is required, and at most one message is reported, the first rule that
    ''' fails.
    ''' </summary>
    Private Function ValidatedParms() As Boolean

        Dim rc As Boolean = True
        Dim sMsg As String = String.Empty

        With Me

            ' An empty Unclassified path skips the duplicate checks, because rc is already False.
            If .InputDataFileUnclassified.Text.Length = 0 Then
                sMsg = "No input data file with Unclassified subjects was selected."
                rc = False
            End If

            If rc Then
                ' Paths are compared as plain strings, so the same file reached through two
                ' different spellings passes. The Length guards stop two empty paths from counting
                ' as the same file. For example, Unexposed = "" and Exposed = "" pass the third
                ' test, because its guard fails.
                If InputDataFileUnclassified.Text = InputDataFileExposed.Text And _
                  InputDataFileUnclassified.Text.Length > 0 Then
                    sMsg = "Unclassified and Exposed data files are the same."
                    rc = False
                ElseIf InputDataFileUnclassified.Text = InputDataFileUnexposed.Text And _
                  InputDataFileUnclassified.Text.Length > 0 Then
                    sMsg = "Unclassified and Unexposed data files are the same."
                    rc = False
                ElseIf InputDataFileUnexposed.Text = InputDataFileExposed.Text And _
                  InputDataFileUnexposed.Text.Length > 0 Then
                    sMsg = "Unexposed and Exposed data files are the same."
                    rc = False
                End If
            End If

            ' sMsg is only set together with rc = False, so an empty message box cannot appear.
            If rc = False Then
                MsgBox(sMsg, MsgBoxStyle.Critical, "Error")
            End If

            Return (rc)

        End With

    End Function

    Private Sub start_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs _
    ) Handles start.Click

        ' Setting DialogResult on a modal form closes it and returns OK to the caller of
        ' ShowDialog. On a failed check the form stays open so the user can correct the paths.
        If ValidatedParms() Then
            DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub InputDataFileUnclassified_LinkClicked(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
      Handles InputDataFileUnclassified.LinkClicked

        ' An empty link label passes an empty string here, because no check is made first.
        OpenWithDefaultProgram(InputDataFileUnclassified.Text)

    End Sub

    Private Sub InputDataFileUnexposed_LinkClicked(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
      Handles InputDataFileUnexposed.LinkClicked

        OpenWithDefaultProgram(InputDataFileUnexposed.Text)

    End Sub

    Private Sub InputDataFileExposed_LinkClicked(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
      Handles InputDataFileExposed.LinkClicked

        OpenWithDefaultProgram(InputDataFileExposed.Text)

    End Sub

    Private Sub MenuItem2_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs _
    ) Handles MenuItem2.Click

        OpenWithDefaultProgram(Main.InstructionsManual)

    End Sub

#Region "Drag and Drop events"

    Private Sub InputDataFileUnclassified_DragEnter( _
      ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles InputDataFileUnclassified.DragEnter, _
      Browse2InputDataFileUnclassified.DragEnter, _
      inputUnclassified.DragEnter, unclassified.DragEnter

        ' Without setting Effect, the drag keeps the effect None, the drop is refused and DragDrop
        ' is not raised. Data that holds no files is left refused.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If

    End Sub

    Private Sub InputDataFileUnclassified_DragDrop( _
      ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles InputDataFileUnclassified.DragDrop, _
      Browse2InputDataFileUnclassified.DragDrop, _
      inputUnclassified.DragDrop, unclassified.DragDrop

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            ' GetData returns Object, and the implicit conversion to String() relies on Option
            ' Strict Off. When several files are dropped, only the first one is kept.
            Dim filename As String() = e.Data.GetData(DataFormats.FileDrop)
            ' A dropped path is not checked for a .csv extension, unlike the browse dialog's
            ' filter, so any file can be set this way.
            InputDataFileUnclassified.Text = filename(0)

        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern as the Unclassified handlers, but for the Unexposed path and its
    ''' group of controls.
    ''' </summary>
    Private Sub InputDataFileUnexposed_DragEnter( _
      ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles InputDataFileUnexposed.DragEnter, _
      Browse2InputDataFileUnexposed.DragEnter, _
      inputUnexposed.DragEnter, unexposed.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If

    End Sub

    Private Sub InputDataFileUnexposed_DragDrop( _
      ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles InputDataFileUnexposed.DragDrop, _
      Browse2InputDataFileUnexposed.DragDrop, _
      inputUnexposed.DragDrop, unexposed.DragDrop

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            Dim filename As String() = e.Data.GetData(DataFormats.FileDrop)
            InputDataFileUnexposed.Text = filename(0)

        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern for the Exposed path and its group of controls.
    ''' </summary>
    Private Sub InputDataFileExposed_DragEnter( _
      ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles InputDataFileExposed.DragEnter, _
      Browse2InputDataFileExposed.DragEnter, _
      inputExposed.DragEnter, exposed.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If

    End Sub

    Private Sub InputDataFileExposed_DragDrop( _
      ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles InputDataFileExposed.DragDrop, _
      Browse2InputDataFileExposed.DragDrop, _
      inputExposed.DragDrop, exposed.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            Dim filename As String() = e.Data.GetData(DataFormats.FileDrop)
            InputDataFileExposed.Text = filename(0)
        End If

    End Sub

#End Region

End Class
