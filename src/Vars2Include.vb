''' <summary>
''' Lets the user sort the loaded variable names into one optional ID variable and a list of
''' variables to analyze, each name living in exactly one of the three list boxes at a time. Load
''' fills the available list once per form instance from the shared NVars and varname. The move,
''' clear and checkbox handlers shift names between the lists and keep the buttons' enabled state
''' consistent with the current selection. Next validates the choice, then publishes NVarsAnalyzed,
''' AnalyzedVar, AnyIDVar, IDVar and lcIDVar and closes the dialog with OK.
''' </summary>
Public Class Vars2Include

#Region " Safeguards: Click and SelectedIndexChanged handlers "

    ''' <summary>
    ''' Clearing returns every X variable to the available list; Next stays disabled until
    ''' btnXVariable_Click adds one again.
    ''' </summary>
    Private Sub lblClearXVariables_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClearXVariables.Click
        If (lbXVariables.Items.Count > 0) Then
            For Each ItemName As String In lbXVariables.Items
                lbVariablesList.Items.Add(ItemName)
            Next
            lbXVariables.Items.Clear()
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub lblClearIDVar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClearIDVar.Click
        If (lbIDVar.Items.Count > 0) Then
            ' The ID list holds at most one name, so only index 0 needs returning.
            lbVariablesList.Items.Add(lbIDVar.Items(0))
            lbIDVar.Items.Clear()
        End If
    End Sub

    Private Sub cbNoIDVariable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNoIDVariable.CheckedChanged
        If (cbNoIDVariable.Checked) Then
            If (lbIDVar.Items.Count > 0) Then
                lbVariablesList.Items.Add(lbIDVar.Items(0))
                lbIDVar.Items.Clear()
            End If
            btnIDVariable.Enabled = False
        Else
            ' Unchecking re-enables the ID button only for a single selection, the same rule the
            ' SelectedIndexChanged handler applies.
            btnIDVariable.Enabled = (lbVariablesList.SelectedItems.Count = 1)
        End If
    End Sub

    Private Sub lbVariablesList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbVariablesList.SelectedIndexChanged
        btnIDVariable.Enabled = (Not cbNoIDVariable.Checked And lbVariablesList.SelectedItems.Count = 1)
        btnXVariable.Enabled = (lbVariablesList.SelectedItems.Count > 0)
    End Sub

#End Region

#Region " Button handlers "

    Private Sub btnIDVariable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIDVariable.Click
        Dim Idx As Integer, str As String
        ' The ID button is enabled only when exactly one item is selected, so SelectedIndex points
        ' at that item.
        Idx = lbVariablesList.SelectedIndex
        str = lbVariablesList.Items(Idx)
        lbVariablesList.Items.RemoveAt(Idx)
        ' Acts as a swap: any previous ID variable goes back to the available list before the new
        ' one takes the slot.
        If (lbIDVar.Items.Count > 0) Then
            lbVariablesList.Items.Add(lbIDVar.Items(0))
            lbIDVar.Items.Clear()
        End If
        lbIDVar.Items.Add(str)
    End Sub

    Private Sub btnXVariable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnXVariable.Click

        Dim ActualIdx(lbVariablesList.SelectedItems.Count - 1) As Integer
        Dim Idx, Idx1 As Integer

        Idx1 = 0
        For Each Idx In lbVariablesList.SelectedIndices
            ActualIdx(Idx1) = Idx
            Idx1 += 1
            lbXVariables.Items.Add(lbVariablesList.Items(Idx))
        Next
        ' Removing from the highest index down keeps pending positions valid; with 1 and 3
        ' selected, removing 1 first would shift item 3 to index 2.
        Array.Reverse(ActualIdx)
        For Each Idx In ActualIdx
            lbVariablesList.Items.RemoveAt(Idx)
        Next
        ' With a single variable placed in X and nothing left to serve as ID, the no-ID box is
        ' checked so Next passes validation.
        If (lbVariablesList.Items.Count = 0 And lbIDVar.Items.Count = 0 And lbXVariables.Items.Count = 1) Then
            cbNoIDVariable.Checked = True
        End If
        btnNext.Enabled = True
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim OK As Boolean, ErrMess As String = String.Empty, i As Integer
        OK = True
        If (Not cbNoIDVariable.Checked And lbIDVar.Items.Count = 0) Then
            OK = False
            ErrMess = "No ID variable was selected. If there is indeed no ID variable, please check the appropriate check box and click <Next> again."
        End If
        If OK Then
            NVarsAnalyzed = lbXVariables.Items.Count
            ' AnalyzedVar is resized to exactly the X count, preserving the X list's order.
            ReDim AnalyzedVar(NVarsAnalyzed - 1)
            For i = 0 To NVarsAnalyzed - 1
                AnalyzedVar(i) = lbXVariables.Items(i)
            Next
            AnyIDVar = Not cbNoIDVariable.Checked
            If AnyIDVar Then
                IDVar = lbIDVar.Items(0)
            Else
                IDVar = String.Empty
            End If
            ' Lowercased copy of the ID name, empty when there is no ID variable.
            lcIDVar = IDVar.ToLower()
            Me.DialogResult = DialogResult.OK
        Else
            MsgBox(ErrMess, MsgBoxStyle.Critical, "Error")
        End If
    End Sub

#End Region

    'handlers for form controls
    Private FirstLoad As Boolean = True

    Private Sub Vars2Include_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Keeps the names from being added twice should Load run again on this instance.
        If FirstLoad Then
            For i = 0 To NVars - 1
                lbVariablesList.Items.Add(varname(i))
            Next i
            FirstLoad = False
        End If
    End Sub

End Class
