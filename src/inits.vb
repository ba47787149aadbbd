''' <summary>
''' A dialog where the user enters a prevalence and, for each analyzed variable, starting values:
''' population means, between-SDs, within-SDs and below-detection probabilities for the Unexposed
''' and Exposed groups. Clicking the label list or the next button calls SetActiveTest. It saves the
''' text boxes into Main.TestInits for the outgoing variable and loads the incoming one, so
''' SelectedTest always names the variable shown. OK stores the current boxes first, then
''' ValidatedParms checks every variable against the ranges in Main.Test. On failure it jumps to the
''' offending variable and reports the first error. A note panel shows the allowed range while a
''' range field has focus.
''' </summary>
Public Class inits

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Says which field the note panel describes: dimension holds SDBetween, sdWithin or Means, and
    ''' group is 0 for Unexposed or 1 for Exposed, matching the first index of the range arrays.
    ''' </summary>
    Public Structure PanelNoteStructure
        Public dimension As Integer
        Public group As Integer
    End Structure

#Region " Form-level declarations "

#Region " Public Vars "

    ''' <summary>
    ''' Index into Main.Test and Main.TestInits of the variable whose values are in the text boxes;
    ''' it also indexes the testname array.
    ''' </summary>
    Public SelectedTest As Integer = 0
    ''' <summary>
    ''' Stays True until the first Load has filled the label array and shown the labels; later loads
    ''' only refresh them.
    ''' </summary>
    Public FirstLoad As Boolean = True
    ''' <summary>
    ''' When True on a review-mode load, Load reruns ok_Click so validation repeats at once; it is
    ''' cleared only after validation succeeds.
    ''' </summary>
    Public Incorrect As Boolean = False
    Public RangeNote As PanelNoteStructure
    ''' <summary>
    ''' Ten slots, indexes 0 to 9, filled on first load from testname0 to testname9 so code can
    ''' reach a label by variable index.
    ''' </summary>
    Public testname(9) As Label

#End Region

#Region " Private Const "
    ''' <summary>
    ''' Tags for RangeNote.dimension, telling ChangePanelNote which note to build.
    ''' </summary>
    Const SDBetween As Integer = 1
    Const sdWithin As Integer = 2
    Const Means As Integer = 3
#End Region

#End Region

#Region " Exit procedure "

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure: prevalence, then each variable
    ''' and group in turn, then the mean-direction check. Only one message box is shown, with the
    ''' first error. Example: with Exposed between-SD bounds 0.5 and 2 and an entry of 3, the result
    ''' is False and the message reads "SD Between in Exposed population must lie between 0.5 and
    ''' 2."
    ''' </summary>
    Private Function ValidatedParms() As Boolean

        Dim GoodValues As Boolean = True, d As Double
        Dim EntryError As String = String.Empty
        ' WrongTestCode stays -1 when the error is not tied to a variable, as for prevalence, so
        ' the message caption then names no variable.
        Dim m As String, testno As Integer, i As Integer, g As Integer, dm As Integer, WrongTestCode As Integer = -1
        Dim GroupName(1) As String, sdb(1, 1) As Double, sdw(1, 1) As Double, p(1, 1) As Double

        ' Index 0 is Unexposed and 1 is Exposed, the same order as the group index of every range
        ' and init array.
        GroupName(0) = "Unexposed" : GroupName(1) = "Exposed"

        'p_0
        If IsNumeric(prev.Text) Then
            ' The numeric string is converted to Double; both bounds are inclusive, so 0 and 1
            ' pass.
            d = prev.Text
            If (d < 0) Or (d > 1) Then
                EntryError = "Prevalence must be between 0 and 1."
                GoodValues = False
            End If

        Else
            EntryError = "Prevalence must be numeric."
            GoodValues = False
        End If

        'testname
        If GoodValues Then
            ' For each variable, the allowed ranges are first copied into local arrays laid out as
            ' (group, 0 = lower, 1 = upper). The loop is skipped when the prevalence has already
            ' failed.
            For testno = 0 To Main.NVarsAnalyzed - 1
                'recuperamos rango dentro que debiera darse 
                sdb(1, 0) = Main.Test(testno).sdBetween(1, 0)
                sdb(1, 1) = Main.Test(testno).sdBetween(1, 1)
                sdb(0, 0) = Main.Test(testno).sdBetween(0, 0)
                sdb(0, 1) = Main.Test(testno).sdBetween(0, 1)
                ' Within-SD ranges are loaded only for individual-level means; the within-SD check
                ' below has the same condition, so the array is read only when filled for this
                ' variable.
                If Main.Test(testno).IndividualLevelMeans = True Then
                    sdw(1, 0) = Main.Test(testno).sdWithin(1, 0)
                    sdw(1, 1) = Main.Test(testno).sdWithin(1, 1)
                    sdw(0, 0) = Main.Test(testno).sdWithin(0, 0)
                    sdw(0, 1) = Main.Test(testno).sdWithin(0, 1)
                End If
                'grupo
                For g = 0 To 1
                    ' Means only need to be numeric here; their order between groups is checked
                    ' after the loop.
                    If GoodValues And Not IsNumeric(Main.TestInits(testno).mu(g)) Then
                        GoodValues = False
                        EntryError = "Population means must be numeric in both populations."
                    End If

                    'sdb 
                    If GoodValues = True Then
                        If IsNumeric(Main.TestInits(testno).SDBetween(g)) Then
                            d = Main.TestInits(testno).SDBetween(g)
                            ' Out of range means strictly below the lower bound or above the
                            ' upper, so an entry equal to a bound is accepted.
                            If (d < sdb(g, 0)) Or (d > sdb(g, 1)) Then
                                EntryError = "SD Between in " & GroupName(g) & " population must lie between " & sdb(g, 0) & " and " & sdb(g, 1) & "."
                                GoodValues = False
                            End If
                        Else
                            EntryError = "SD Between in " & GroupName(g) & " population must be numeric (and lie between " & sdb(g, 0) & " and " & sdb(g, 1) & ")."
                            GoodValues = False
                        End If
                    End If

                    'sdw 
                    If GoodValues And Main.Test(testno).IndividualLevelMeans Then
                        If IsNumeric(Main.TestInits(testno).SDWithin(g)) Then
                            d = Main.TestInits(testno).SDWithin(g)
                            If (d < sdw(g, 0)) Or (d > sdw(g, 1)) Then
                                EntryError = "SD Within in " & GroupName(g) & " population must lie between " & sdw(g, 0) & " and " & sdw(g, 1) & "."
                                GoodValues = False
                            End If
                        Else
                            EntryError = "SD Within in " & GroupName(g) & " population must be numeric (and lie between " & sdw(g, 0) & " and " & sdw(g, 1) & ")."
                            GoodValues = False
                        End If
                    End If

                    'p(0)
                    If GoodValues And Main.Test(testno).AnyDetectionLimit Then
                        ' Below-detection probabilities are checked only for variables with a
                        ' detection limit, and must lie in [0, 1].
                        If IsNumeric(Main.TestInits(testno).p0(g)) Then
                            d = Main.TestInits(testno).p0(g)
                            If (d < 0) Or (d > 1) Then
                                EntryError = "Below-detection probabilities must be between 0 and 1 in both populations."
                                GoodValues = False
                            End If
                        Else
                            EntryError = "Below-detection probabilities must be numeric in both populations."
                            GoodValues = False
                        End If
                    End If
                    ' Leaving the group loop on the first error keeps EntryError holding that
                    ' first message.
                    If Not GoodValues Then Exit For
                Next g
                If Not GoodValues Then
                    ' Switches the display to the failing variable. When it is already selected
                    ' this call does nothing, because force is False.
                    SetActiveTest(testno, False)
                    WrongTestCode = testno
                    Exit For
                End If
            Next testno
        End If

        If GoodValues Then
            ' As used here, zero means all directions agree; otherwise Abs(dm) - 1 is the variable
            ' index and the sign gives the wrong direction. Example: dm = -3 points to variable 2,
            ' and the message says "smaller".
            dm = Main.IncorrectDirectionInPopulationsMeansInits() 'find wrong directions
            If dm <> 0 Then
                WrongTestCode = Math.Abs(dm) - 1
                If dm > 0 Then
                    m = "greater"
                Else
                    m = "smaller"
                End If
                EntryError = "You entered a " & m & " initial value in Exposed population than in Unexposed population." & vbNewLine
                EntryError = EntryError & "According to the prior information you entered, the opposite was expected. Please enter values that are in the same order as your prior expectations." & vbNewLine & vbNewLine
                EntryError = EntryError & "If you now realize that your initial prior expectations were incorrect [or incorrectly entered], temporarily enter initial means equal in both populations and remember "
                ' The advice depends on whether the prior set both groups to equal means.
                If Main.Test(WrongTestCode).GroupsWithEqualMeans = False Then
                    EntryError = EntryError & "to modify the prior population means"
                Else
                    EntryError = EntryError & "to change the group in which higher scores are expected"
                End If
                EntryError = EntryError & " and review these initial values in the Problem Reviewal form."
                SetActiveTest(WrongTestCode, False)
                GoodValues = False
            End If
        End If

        If Not GoodValues Then
            m = "Entry error"
            ' The caption names the variable only when the error belongs to one.
            If WrongTestCode >= 0 Then m &= " in " & Main.NamedVar(WrongTestCode) & " initial values"
            MsgBox(EntryError, MsgBoxStyle.Critical, m)
        End If
        Return GoodValues
    End Function

    ''' <summary>
    ''' Storing first lets validation see edits to the visible variable. On failure the form stays
    ''' open on the failing variable. On success the highlight on the active label is cleared and
    ''' setting DialogResult closes the form when shown as a dialog.
    ''' </summary>
    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        StoreCurrentInits()
        If ValidatedParms() Then
            ' Removes the gold background that SetActiveTest gives the active label.
            If SelectedTest = 0 Then
                testname0.BackColor = Color.Transparent
            ElseIf SelectedTest = 1 Then
                testname1.BackColor = Color.Transparent
            ElseIf SelectedTest = 2 Then
                testname2.BackColor = Color.Transparent
            ElseIf SelectedTest = 3 Then
                testname3.BackColor = Color.Transparent
            ElseIf SelectedTest = 4 Then
                testname4.BackColor = Color.Transparent
            ElseIf SelectedTest = 5 Then
                testname5.BackColor = Color.Transparent
            ElseIf SelectedTest = 6 Then
                testname6.BackColor = Color.Transparent
            ElseIf SelectedTest = 7 Then
                testname7.BackColor = Color.Transparent
            ElseIf SelectedTest = 8 Then
                testname8.BackColor = Color.Transparent
            ElseIf SelectedTest = 9 Then
                testname9.BackColor = Color.Transparent
            End If
            Incorrect = False
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

#End Region

#Region " Load event "

    ''' <summary>
    ''' Marks the active variable with a "&lt;&lt; " prefix, so variable X shows as "&lt;&lt; X".
    ''' ForceInactive drops the prefix, for example for the label being left.
    ''' </summary>
    Private Function DisplayedTestName(ByVal testno As Integer, Optional ByVal ForceInactive As Boolean = False) As String
        Dim s As String = Main.NamedVar(testno)
        If testno = SelectedTest And Not (ForceInactive) Then s = "<< " & s
        Return s
    End Function

    ''' <summary>
    ''' The first load wires the label array and shows one label per analyzed variable. Later loads
    ''' in review mode only reset the labels and reload the active variable.
    ''' </summary>
    Private Sub inits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        If FirstLoad Then
            testname(0) = testname0
            testname(1) = testname1
            testname(2) = testname2
            testname(3) = testname3
            testname(4) = testname4
            testname(5) = testname5
            testname(6) = testname6
            testname(7) = testname7
            testname(8) = testname8
            testname(9) = testname9

            ' Cycling needs at least two variables, so the next button is hidden otherwise.
            NextTestInits.Visible = Main.NVarsAnalyzed > 1

            For i = 0 To Main.NVarsAnalyzed - 1
                testname(i).Text = DisplayedTestName(i)
                testname(i).Visible = True
            Next
            ' InitialActivation skips StoreCurrentInits, which would otherwise copy the
            ' still-empty text boxes over Main.TestInits.
            SetActiveTest(SelectedTest, True, True)
            DisplayAppropriateTextBoxesAndLabels(SelectedTest)
            FirstLoad = False
        ElseIf Main.RevwgParms = True Then
            For i = 0 To Main.NVarsAnalyzed - 1
                ' Strips the marker from every label; the forced SetActiveTest below puts it back
                ' on the selected one and reloads its values.
                testname(i).Text = DisplayedTestName(i, True)
            Next
            SetActiveTest(SelectedTest, True, True)
            ' A previous validation failure is repeated on reopening, so the error and the jump to
            ' the failing variable appear at once.
            If Incorrect Then
                Me.Show()
                ok_Click(Me, e)
            End If
        End If

    End Sub

#End Region

#Region " Keeping track of the selected variable, and storing or retrieving inits accordingly "

    ''' <summary>
    ''' Copies the text boxes into Main.TestInits for SelectedTest, so it must run before
    ''' SelectedTest changes. Within-SD and below-detection values are copied only when that
    ''' variable uses them, so hidden boxes never overwrite stored values.
    ''' </summary>
    Private Sub StoreCurrentInits()
        Main.TestInits(SelectedTest).mu(0) = popMeanU.Text
        Main.TestInits(SelectedTest).mu(1) = popMeanE.Text
        Main.TestInits(SelectedTest).SDBetween(0) = SDBetweenU.Text
        Main.TestInits(SelectedTest).SDBetween(1) = SDBetweenE.Text
        If Main.Test(SelectedTest).IndividualLevelMeans Then
            Main.TestInits(SelectedTest).SDWithin(0) = SDWithinU.Text
            Main.TestInits(SelectedTest).SDWithin(1) = SDWithinE.Text
        End If
        If Main.Test(SelectedTest).AnyDetectionLimit Then
            Main.TestInits(SelectedTest).p0(0) = pnullU.Text
            Main.TestInits(SelectedTest).p0(1) = pnullE.Text
        End If
    End Sub

    ''' <summary>
    ''' Passing no force means clicking the label that is already active does nothing.
    ''' </summary>
    Private Sub testname0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname0.Click
        SetActiveTest(0)
    End Sub

    Private Sub testname1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname1.Click
        SetActiveTest(1)
    End Sub

    Private Sub testname2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname2.Click
        SetActiveTest(2)
    End Sub

    Private Sub testname3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname3.Click
        SetActiveTest(3)
    End Sub

    Private Sub testname4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname4.Click
        SetActiveTest(4)
    End Sub

    Private Sub testname5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname5.Click
        SetActiveTest(5)
    End Sub

    Private Sub testname6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname6.Click
        SetActiveTest(6)
    End Sub

    Private Sub testname7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname7.Click
        SetActiveTest(7)
    End Sub

    Private Sub testname8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname8.Click
        SetActiveTest(8)
    End Sub

    Private Sub testname9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname9.Click
        SetActiveTest(9)
    End Sub

    ''' <summary>
    ''' Order matters: the outgoing variable is saved and unmarked while SelectedTest still points
    ''' to it, then SelectedTest changes and the incoming values are loaded. force reloads even the
    ''' same variable; InitialActivation skips saving.
    ''' </summary>
    Private Sub SetActiveTest(ByVal testno As Integer, Optional ByVal force As Boolean = False, Optional ByVal InitialActivation As Boolean = False)
        If testno <> SelectedTest Or force Then
            If Not InitialActivation Then
                StoreCurrentInits()
                testname(SelectedTest).Text = DisplayedTestName(SelectedTest, ForceInactive:=True)
                testname(SelectedTest).BackColor = Color.Transparent
            End If
            SelectedTest = testno
            popMeanU.Text = Main.TestInits(SelectedTest).mu(0)
            popMeanE.Text = Main.TestInits(SelectedTest).mu(1)
            SDBetweenU.Text = Main.TestInits(SelectedTest).SDBetween(0)
            SDBetweenE.Text = Main.TestInits(SelectedTest).SDBetween(1)
            SDWithinU.Text = Main.TestInits(SelectedTest).SDWithin(0)
            SDWithinE.Text = Main.TestInits(SelectedTest).SDWithin(1)
            ' Below-detection boxes are hidden for variables without a detection limit, and their
            ' text is loaded only when shown.
            pnullU.Visible = Main.Test(SelectedTest).AnyDetectionLimit
            pnullE.Visible = Main.Test(SelectedTest).AnyDetectionLimit
            lblBelowDetectionProbE.Visible = Main.Test(SelectedTest).AnyDetectionLimit
            If Main.Test(SelectedTest).AnyDetectionLimit Then
                pnullU.Text = Main.TestInits(SelectedTest).p0(0)
                pnullE.Text = Main.TestInits(SelectedTest).p0(1)
            End If
            ' Then sets the within-SD row and between-SD caption, and gives the new active label
            ' its marker and gold background.
            DisplayAppropriateTextBoxesAndLabels(SelectedTest)
            'cosmetic changes
            If SelectedTest = 0 Then
                testname0.Text = DisplayedTestName(SelectedTest)
                testname0.BackColor = Color.Gold
            ElseIf SelectedTest = 1 Then
                testname1.Text = DisplayedTestName(SelectedTest)
                testname1.BackColor = Color.Gold
            ElseIf SelectedTest = 2 Then
                testname2.Text = DisplayedTestName(SelectedTest)
                testname2.BackColor = Color.Gold
            ElseIf SelectedTest = 3 Then
                testname3.Text = DisplayedTestName(SelectedTest)
                testname3.BackColor = Color.Gold
            ElseIf SelectedTest = 4 Then
                testname4.Text = DisplayedTestName(SelectedTest)
                testname4.BackColor = Color.Gold
            ElseIf SelectedTest = 5 Then
                testname5.Text = DisplayedTestName(SelectedTest)
                testname5.BackColor = Color.Gold
            ElseIf SelectedTest = 6 Then
                testname6.Text = DisplayedTestName(SelectedTest)
                testname6.BackColor = Color.Gold
            ElseIf SelectedTest = 7 Then
                testname7.Text = DisplayedTestName(SelectedTest)
                testname7.BackColor = Color.Gold
            ElseIf SelectedTest = 8 Then
                testname8.Text = DisplayedTestName(SelectedTest)
                testname8.BackColor = Color.Gold
            ElseIf SelectedTest = 9 Then
                testname9.Text = DisplayedTestName(SelectedTest)
                testname9.BackColor = Color.Gold
            End If
            ' Refreshes an open note so its bounds belong to the new variable; RangeNote still
            ' describes the focused field.
            If notepanel.Visible Then
                ChangePanelNote()
            End If
        End If
    End Sub

#End Region

#Region " Changing active test "

    ''' <summary>
    ''' Wraps around: with three variables, pressing next on index 2 gives 3, which equals
    ''' NVarsAnalyzed, so it goes back to 0.
    ''' </summary>
    Private Sub NextTestInits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextTestInits.Click
        Dim testno As Integer = SelectedTest + 1
        If testno = Main.NVarsAnalyzed Then testno = 0
        SetActiveTest(testno)
    End Sub

#End Region

#Region " Changing Panel instructions "

    Private Sub SDBetweenE_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SDBetweenE.Enter
        ' Group 1 is Exposed; group 0 is Unexposed in the handler below.
        RangeNote.dimension = SDBetween : RangeNote.group = 1
        Call ChangePanelNote()
    End Sub

    Private Sub SDBetweenU_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SDBetweenU.Enter
        RangeNote.dimension = SDBetween : RangeNote.group = 0
        Call ChangePanelNote()
    End Sub

    ''' <summary>
    ''' Any annotated box losing focus hides the note. The below-detection boxes show no note, so
    ''' they are not listed.
    ''' </summary>
    Private Sub AnnotatedCells_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SDBetweenU.Leave, SDBetweenE.Leave, SDWithinE.Leave, SDWithinU.Leave, popMeanU.Leave, popMeanE.Leave
        notepanel.Visible = False
    End Sub

    Private Sub SDwithinE_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SDWithinE.Enter
        RangeNote.dimension = sdWithin : RangeNote.group = 1
        Call ChangePanelNote()
    End Sub

    Private Sub SDwithinU_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SDWithinU.Enter
        RangeNote.dimension = sdWithin : RangeNote.group = 0
        Call ChangePanelNote()
    End Sub

    Private Sub PopMeans_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles popMeanE.Enter, popMeanU.Enter
        ' The group is left unchanged because the means note does not use it.
        RangeNote.dimension = Means
        ChangePanelNote()
    End Sub

    ''' <summary>
    ''' Builds the note for RangeNote. For means it states the expected direction between groups.
    ''' For SDs it reads the bounds from Main.Test at (group, 0) and (group, 1), for example "SD
    ''' Between for X must lie between 0.5 and 2 in Exposed population." The between-SD is called
    ''' just "SD" when there are no individual-level means, matching lblSDBetween.
    ''' </summary>
    Private Sub ChangePanelNote()
        Dim mgrp As String
        Dim idef As String = String.Empty
        Dim comparison As String
        Dim bounds(1) As String

        If RangeNote.dimension = Means Then
            ' GroupWithLargerMean = EXPOSED gives "greater". Any other value gives "lower".
            comparison = IIf(Main.Test(SelectedTest).GroupWithLargerMean = EXPOSED, "greater", "lower")
            note.Text = "Initial mean in Exposed population is expected to be " & comparison & " or equal to Unexposed initial mean"
        Else
            mgrp = IIf(RangeNote.group = 0, "Unexposed", "Exposed")
            If RangeNote.dimension = SDBetween Then
                bounds(0) = Main.Test(SelectedTest).sdBetween(RangeNote.group, 0)
                bounds(1) = Main.Test(SelectedTest).sdBetween(RangeNote.group, 1)
                idef = IIf(Main.Test(SelectedTest).IndividualLevelMeans, "SD Between", "SD")
            ElseIf RangeNote.dimension = sdWithin Then
                bounds(0) = Main.Test(SelectedTest).sdWithin(RangeNote.group, 0)
                bounds(1) = Main.Test(SelectedTest).sdWithin(RangeNote.group, 1)
                idef = "SD Within"
            End If

            note.Text = idef & " for " & Main.NamedVar(SelectedTest) & " must lie between " & bounds(0) & " and " & bounds(1) & " in " & mgrp & " population."
        End If
        notepanel.Visible = True
    End Sub

#End Region

#Region " Instruction Manual "

    ''' <summary>
    ''' Opens the instructions manual file with OpenWithDefaultProgram.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        OpenWithDefaultProgram(Main.InstructionsManual)
    End Sub

#End Region

#Region " Auxiliar for displaying corresponding labels and textboxes  "

    ''' <summary>
    ''' Within-SD fields appear only for individual-level means; the between-SD label then reads "SD
    ''' Between", otherwise plain "SD".
    ''' </summary>
    Private Sub DisplayAppropriateTextBoxesAndLabels(ByVal testno As Integer)
        Dim caption As String

        lblSDWithin.Visible = Main.Test(testno).IndividualLevelMeans
        SDWithinE.Visible = Main.Test(testno).IndividualLevelMeans
        SDWithinU.Visible = Main.Test(testno).IndividualLevelMeans
        caption = IIf(Main.Test(testno).IndividualLevelMeans, "SD Between", "SD")
        lblSDBetween.Text = caption
    End Sub

#End Region

End Class
