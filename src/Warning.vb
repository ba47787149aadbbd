''' <summary>
''' Shown when a step closes without finishing. Retry shows the step again and Cancel ends the
''' session; the window has no close box, so one of the two is always chosen.
''' </summary>
Public Class Warning

    Private Sub Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back.Click
        Me.DialogResult = DialogResult.Retry
    End Sub

    Private Sub EndSession_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndSession.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
