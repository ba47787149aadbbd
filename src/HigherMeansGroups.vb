''' <summary>
''' Asks, for each analysed variable whose two prior population means are equal, in which group
''' the higher values are expected, and stores the answer in Test(i).GroupWithLargerMean.
''' </summary>
Public Class HigherMeansGroups
    Inherits System.Windows.Forms.Form

    Private FirstLoad As Boolean = True
    ''' <summary>
    ''' Each array is indexed by row 0 to 9. Row j belongs to test j.
    ''' </summary>
    Private row(9) As Panel
    Private variable(9) As Label
    Private rbExposed(9), rbUnexposed(9) As RadioButton

    Private Sub HigherMeansGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FirstLoad Then
            row(0) = row0 : row(1) = row1 : row(2) = row2 : row(3) = row3 : row(4) = row4
            row(5) = row5 : row(6) = row6 : row(7) = row7 : row(8) = row8 : row(9) = row9
            variable(0) = variable0 : variable(1) = variable1 : variable(2) = variable2 : variable(3) = variable3 : variable(4) = variable4
            variable(5) = variable5 : variable(6) = variable6 : variable(7) = variable7 : variable(8) = variable8 : variable(9) = variable9
            rbExposed(0) = exposed0 : rbExposed(1) = exposed1 : rbExposed(2) = exposed2 : rbExposed(3) = exposed3 : rbExposed(4) = exposed4
            rbExposed(5) = exposed5 : rbExposed(6) = exposed6 : rbExposed(7) = exposed7 : rbExposed(8) = exposed8 : rbExposed(9) = exposed9
            rbUnexposed(0) = unexposed0 : rbUnexposed(1) = unexposed1 : rbUnexposed(2) = unexposed2 : rbUnexposed(3) = unexposed3 : rbUnexposed(4) = unexposed4
            rbUnexposed(5) = unexposed5 : rbUnexposed(6) = unexposed6 : rbUnexposed(7) = unexposed7 : rbUnexposed(8) = unexposed8 : rbUnexposed(9) = unexposed9
            FirstLoad = False
        End If
        ' Refreshed on every showing, since a revised prior can make the means equal or unequal.
        For j As Integer = 0 To 9
            row(j).Visible = j < NVarsAnalyzed AndAlso Test(j).GroupsWithEqualMeans
            If j < NVarsAnalyzed Then
                variable(j).Text = NamedVar(j)
                rbExposed(j).Checked = Test(j).GroupWithLargerMean = EXPOSED
                rbUnexposed(j).Checked = Test(j).GroupWithLargerMean = UNEXPOSED
            End If
        Next
    End Sub

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        For j As Integer = 0 To NVarsAnalyzed - 1
            If Test(j).GroupsWithEqualMeans And Not rbExposed(j).Checked And Not rbUnexposed(j).Checked Then
                MsgBox("Please indicate the group with higher expected values for each variable.", MsgBoxStyle.Exclamation, "Warning")
                Exit Sub
            End If
        Next
        For j As Integer = 0 To NVarsAnalyzed - 1
            If Test(j).GroupsWithEqualMeans Then
                Test(j).GroupWithLargerMean = IIf(rbExposed(j).Checked, EXPOSED, UNEXPOSED)
            End If
        Next
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
