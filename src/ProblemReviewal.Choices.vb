' A modal dialog where each button records a review choice in the shared field No and then closes
' the dialog with OK, so the caller reads No after the dialog returns. Choices are told apart only
' by the constant stored, not by which button raised the event. The ok button instead stores the
' -1 sentinel and also clears Main.RevwgParms. The link label does not close the dialog.
Imports System.Math
Imports Microsoft.VisualBasic.FileIO
Imports System.Diagnostics.Process

Partial Public Class ProblemReviewal
    Inherits System.Windows.Forms.Form

    Private Sub dflnk2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles dflnk2.LinkClicked
        ' The link label's own displayed text is what gets opened, so changing that text changes
        ' the target.
        OpenWithDefaultProgram(dflnk2.Text)
    End Sub

    ''' <summary>
    ''' Gibbs and BurnIn both give ReviewGibbs, so the caller cannot tell them apart.
    ''' </summary>
    Private Sub Gibbs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gibbs.Click, BurnIn.Click
        No = ReviewGibbs
        ' Assigning DialogResult on a modal form closes it, so No must already be set by this
        ' point for the caller to see it.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub


    Private Sub PrevPrior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevPrior.Click
        No = ReviewPrevalencePrior
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ok.Click
        No = -1 'no such choice
        ' Of the handlers here, only this one touches Main.RevwgParms.
        Main.RevwgParms = False
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' All twenty exposed and unexposed buttons give ReviewGroupsWithHigherExpectedValues; which
    ''' one was clicked is not kept.
    ''' </summary>
    Private Sub HigherMeansInExposedOrUnexposed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HigherMean8InUnexposed.Click, HigherMean7InUnexposed.Click, HigherMean9InUnexposed.Click, HigherMean6InUnexposed.Click, HigherMean5InUnexposed.Click, HigherMean4InUnexposed.Click, HigherMean3InUnexposed.Click, HigherMean2InUnexposed.Click, HigherMean1InUnexposed.Click, HigherMean0InUnexposed.Click, HigherMean9InExposed.Click, HigherMean8InExposed.Click, HigherMean7InExposed.Click, HigherMean6InExposed.Click, HigherMean5InExposed.Click, HigherMean4InExposed.Click, HigherMean3InExposed.Click, HigherMean2InExposed.Click, HigherMean1InExposed.Click, HigherMean0InExposed.Click
        No = ReviewGroupsWithHigherExpectedValues

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
