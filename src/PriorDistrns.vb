' Edits prior-distribution parameters for each analyzed test: population means and SDs,
' between-subject and within-subject SD limits, and an optional detection limit with a
' below-detection probability prior for the exposed and unexposed groups. Entries stay as text in
' TmpTest while the user moves between tests, and they are parsed into Test only after OK passes
' ValidatedEntries. Any change of active test (label click, Next button, validation failure) goes
' through SetActiveTest, which calls StoreCurrentTestParms before SelectedTest changes and then
' refills the controls from TmpTest. The below-detection prior of the active test is held in
' p0DefinedThroughMoments, p0mu and p0sigma, and any edit to the alpha/beta boxes clears the
' moments flag. Index 1 is the exposed group and index 0 the unexposed group throughout.
Imports System.Math
Imports Microsoft.VisualBasic

Public Class PriorDistrns
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True until the first Load finishes; the arrays are sized and the control arrays wired only
    ''' once, and later Loads only refresh the test names when RevwgParms is set.
    ''' </summary>
    Private FirstLoad As Boolean = True

    ''' <summary>
    ''' Index of the test whose values are in the textboxes. StoreCurrentTestParms writes to TmpTest
    ''' at this index, so it must still name the old test when storing.
    ''' </summary>
    Public SelectedTest As Integer = 0
    Public NPrevious As Integer
    ''' <summary>
    ''' One flag per test saying whether the below-detection probability controls are shown.
    ''' DetectionLimit_TextChanged sets it, and SetActiveTest reads it so a test keeps its controls
    ''' revealed when the user comes back to it.
    ''' </summary>
    Public VisiblePNullParms() As Boolean

    ''' <summary>
    ''' Maps a listbox row to a PreviousPrior index. The first subscript is 0 for listboxThisTest
    ''' and 1 for listboxOtherTests, and the second is the row, bounded by Max.nprevious.
    ''' </summary>
    Private lboxPriorNo(,) As Integer

    ''' <summary>
    ''' Per group, True when the active test's below-detection prior came from Moments2Parms as a
    ''' mean and SD. In that case p0mu and p0sigma hold those moments and are stored as theta in
    ''' place of the alpha/beta text.
    ''' </summary>
    Public p0DefinedThroughMoments(1) As Boolean
    Public p0mu(1) As String
    Public p0sigma(1) As String

    ''' <summary>
    ''' Set by PreValidatedParms when ForbiddenDecimalCharacter rejects the alpha/beta text, so the
    ''' moments buttons can show the comma message instead of the positivity message.
    ''' </summary>
    Public AnyCommaInNumericEntry As Boolean

    ''' <summary>
    ''' Control arrays filled in Load so loops can address the test labels by test number and the
    ''' parameter boxes by group.
    ''' </summary>
    Public testname(9) As Label
    Public popmean(1), popsd(1), sdbetweenL(1), sdbetweenU(1), sdwithinL(1), sdwithinU(1) As TextBox

    ''' <summary>
    ''' Stores the visible test, validates every test, and only then converts each TmpTest string
    ''' into the numeric Test fields. On failure the form stays open with the failing test selected;
    ''' on success DialogResult OK closes the modal form.
    ''' </summary>
    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click

        ' Edits made since the last test switch exist only in the textboxes until stored, and
        ' validation reads TmpTest alone.
        StoreCurrentTestParms()

        If ValidatedEntries() Then
            For I As Integer = 0 To NVarsAnalyzed - 1
                Test(I).AnyDetectionLimit = TmpTest(I).AnyDetectionLimit
                For J As Integer = 0 To 1
                    Test(I).popmean(J) = CDbl(TmpTest(I).popmean(J))
                    Test(I).popsd(J) = CDbl(TmpTest(I).popsd(J))
                    Test(I).sdBetween(J, 0) = CDbl(TmpTest(I).sdBetween(J, 0))
                    Test(I).sdBetween(J, 1) = CDbl(TmpTest(I).sdBetween(J, 1))
                    ' sdWithin is stored and validated only for individual-level tests, so
                    ' converting it for other tests would parse unchecked text.
                    If Test(I).IndividualLevelMeans Then
                        Test(I).sdWithin(J, 0) = CDbl(TmpTest(I).sdWithin(J, 0))
                        Test(I).sdWithin(J, 1) = CDbl(TmpTest(I).sdWithin(J, 1))
                    End If
                    ' theta holds either alpha/beta or mean/SD, depending on
                    ' DefinedThroughMoments, so the flag is copied along with the two numbers.
                    If Test(I).AnyDetectionLimit Then
                        Test(I).p0(J).DefinedThroughMoments = TmpTest(I).p0(J).DefinedThroughMoments
                        Test(I).p0(J).theta(0) = CDbl(TmpTest(I).p0(J).theta(0))
                        Test(I).p0(J).theta(1) = CDbl(TmpTest(I).p0(J).theta(1))
                    End If
                Next J
                ' With no detection limit, StoreCurrentTestParms emptied the text, so -99 is
                ' written instead of parsing it.
                If Test(I).AnyDetectionLimit Then
                    Test(I).DetectionLimit = CDbl(TmpTest(I).DetectionLimit)
                Else
                    Test(I).DetectionLimit = -99
                End If
                Test(I).DetectionLimitLogScale = TmpTest(I).DetectionLimitLogScale
                Test(I).Label = TmpTest(I).Label

                'Set analyzed group parameters
                Test(I).GroupsWithEqualMeans = False 'The default value
                Test(I).GroupWithLargerMean = UNKNOWN 'The default value.
                ' Example: popmean(1)=5 and popmean(0)=3 give EXPOSED. Equal means of 4 and 4 set
                ' GroupsWithEqualMeans and leave GroupWithLargerMean at UNKNOWN.
                If (Test(I).popmean(1) > Test(I).popmean(0)) Then
                    'The exposed group has the larger mean
                    Test(I).GroupWithLargerMean = EXPOSED
                ElseIf (Test(I).popmean(1) < Test(I).popmean(0)) Then
                    'The unexposed group has the larger mean
                    Test(I).GroupWithLargerMean = UNEXPOSED
                Else
                    'Groups exactly equal -- All pde's equal, Pnull=.5
                    Test(I).GroupsWithEqualMeans = True
                End If
            Next I


            ' SetActiveTest paints the active label Gold; this removes the highlight before the
            ' dialog closes so it is not still shown if the form is displayed again.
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


            ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
            ' caller.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Checks the tests in order, running a fixed sequence of checks per test and stopping at the
    ''' first failure, so ErrorMsg holds only that one problem. It then switches the display to the
    ''' failing test and shows the message with the test's name in the title. IsNumeric and CDbl
    ''' follow the current culture's number format.
    ''' </summary>
    Private Function ValidatedEntries() As Boolean
        Dim valid As Boolean = True
        Dim Msg As String
        Dim ErrorMsg As String
        Dim TmpValues(1) As String
        Dim ErrorTest As Integer
        Dim dbl(1) As Double
        Dim prevdbl(1) As Double

        For I As Integer = 0 To NVarsAnalyzed - 1
            TmpValues(1) = TmpTest(I).popmean(1)
            TmpValues(0) = TmpTest(I).popmean(0)
            If Not IsNumeric(TmpValues(1)) Or Not IsNumeric(TmpValues(0)) Then
                ErrorMsg = "Mean of populations means must be numeric in both Exposed and Unexposed populations."
                valid = False
            End If

            ' Each later block is gated on valid, so the first failing check's message is kept.
            If valid Then
                'Check popsd
                TmpValues(1) = TmpTest(I).popsd(1)
                TmpValues(0) = TmpTest(I).popsd(0)
                If (IsNumeric(TmpValues(1)) And IsNumeric(TmpValues(0))) Then
                    dbl(1) = CDbl(TmpValues(1))
                    dbl(0) = CDbl(TmpValues(0))
                    ' Zero passes; only negative SDs fail.
                    If dbl(1) < 0 Or dbl(0) < 0 Then
                        ErrorMsg = "SDs in populations means must be positive in both Exposed and Unexposed populations."
                        valid = False
                    End If
                Else
                    ErrorMsg = "SDs in populations means must be numeric in both Exposed and Unexposed populations."
                    valid = False
                End If
            End If

            ' dbl keeps these lower limits for the upper-limit check that follows.
            If valid Then
                'Check sdBetween lower limits
                TmpValues(1) = TmpTest(I).sdBetween(1, 0)
                TmpValues(0) = TmpTest(I).sdBetween(0, 0)
                If (IsNumeric(TmpValues(1)) And IsNumeric(TmpValues(0))) Then
                    dbl(0) = CDbl(TmpValues(0))
                    dbl(1) = CDbl(TmpValues(1))
                    If dbl(1) < 0 Or dbl(0) < 0 Then
                        ErrorMsg = "SD Between lower limits must be positive in both Exposed and Unexposed populations."
                        valid = False
                    End If
                Else
                    ErrorMsg = "SD Between lower limits must be numeric in both Exposed and Unexposed populations."
                    valid = False
                End If
            End If

            If valid Then
                'Check Between upper limits
                TmpValues(1) = TmpTest(I).sdBetween(1, 1)
                TmpValues(0) = TmpTest(I).sdBetween(0, 1)
                If (IsNumeric(TmpValues(1)) And IsNumeric(TmpValues(0))) Then
                    ' Upper limits must be strictly greater than the lower limits just read.
                    ' Example: lower 0.5 with upper 0.5 fails, and upper 0.6 passes.
                    prevdbl(1) = dbl(1)
                    prevdbl(0) = dbl(0)
                    dbl(1) = CDbl(TmpValues(1))
                    dbl(0) = CDbl(TmpValues(0))
                    If dbl(1) <= prevdbl(1) Or dbl(0) <= prevdbl(0) Then
                        ' The wording matches the label text chosen in
                        ' DisplayAppropriateTextBoxesAndLabels.
                        ErrorMsg = CStr(IIf(Test(I).IndividualLevelMeans, "SD Between", "SD"))
                        ErrorMsg &= " upper limits must be greater than lower limits (!) in both Exposed and Unexposed populations."
                        valid = False
                    End If
                Else
                    ErrorMsg = CStr(IIf(Test(I).IndividualLevelMeans, "SD Between", "SD"))
                    ErrorMsg &= " upper limits must be numeric in both Exposed and Unexposed populations."
                    valid = False
                End If
            End If

            ' The within-SD boxes are shown and stored only for individual-level tests, so only
            ' those are checked.
            If valid And Test(I).IndividualLevelMeans Then
                'Check Within lower limits
                TmpValues(1) = TmpTest(I).sdWithin(1, 0)
                TmpValues(0) = TmpTest(I).sdWithin(0, 0)
                If (IsNumeric(TmpValues(1)) And IsNumeric(TmpValues(0))) Then
                    dbl(1) = CDbl(TmpValues(1))
                    dbl(0) = CDbl(TmpValues(0))
                    If dbl(1) < 0 Or dbl(0) < 0 Then
                        ErrorMsg = "SD Within lower limits must be positive in both Exposed and Unexposed populations."
                        valid = False
                    End If
                Else
                    ErrorMsg = "SD Within lower limits must be numeric in both Exposed and Unexposed populations."
                    valid = False
                End If
            End If

            If valid And Test(I).IndividualLevelMeans Then
                'Check Within upper limits
                TmpValues(1) = TmpTest(I).sdWithin(1, 1)
                TmpValues(0) = TmpTest(I).sdWithin(0, 1)
                If (IsNumeric(TmpValues(1)) And IsNumeric(TmpValues(0))) Then
                    prevdbl(1) = dbl(1)
                    prevdbl(0) = dbl(0)
                    dbl(1) = CDbl(TmpValues(1))
                    dbl(0) = CDbl(TmpValues(0))
                    If dbl(1) <= prevdbl(1) Or dbl(0) <= prevdbl(0) Then
                        ErrorMsg = "SD Within upper limits must be greater than lower limits (!) in both Exposed and Unexposed populations."
                        valid = False
                    End If
                Else
                    ErrorMsg = "SD Within upper limits must be numeric in both Exposed and Unexposed populations."
                    valid = False
                End If
            End If

            ' AnyDetectionLimit here is the negation of the NoDetectionLimit checkbox, copied by
            ' StoreCurrentTestParms.
            If valid And TmpTest(I).AnyDetectionLimit Then
                'Check detection limit
                TmpValues(0) = TmpTest(I).DetectionLimit
                ' Empty text gets its own message, pointing the user to the no-limit checkbox
                ' instead of reporting a non-numeric entry.
                If TmpValues(0).Length = 0 Then
                    ErrorMsg = "You must either enter a detection limit or check the box indicating that this test has no detection limit."
                    valid = False
                Else
                    If Not IsNumeric(TmpValues(0)) Then
                        ErrorMsg = "Detection limit must be numeric."
                        valid = False
                    End If
                End If

                'Check p0E parameters (only those that are alpha and beta distribution parms)
                If valid And Not TmpTest(I).p0(1).DefinedThroughMoments Then
                    ' Moment-defined priors skip this check. Alpha and beta must be strictly
                    ' positive, so zero fails here although zero SDs pass above.
                    TmpValues(0) = TmpTest(I).p0(1).theta(0)
                    TmpValues(1) = TmpTest(I).p0(1).theta(1)
                    If Not IsNumeric(TmpValues(0)) Or Not IsNumeric(TmpValues(1)) Then
                        ErrorMsg = "Alpha & beta distribution parameters for Below-Detection Probability in Exposed population must be numeric."
                        valid = False
                    Else
                        dbl(0) = CDbl(TmpValues(0))
                        dbl(1) = CDbl(TmpValues(1))
                        If dbl(0) <= 0 Or dbl(1) <= 0 Then
                            ErrorMsg = "Alpha & beta distribution parameters for Below-Detection Probability in Exposed population must be positive."
                            valid = False
                        End If
                    End If
                End If

                'Check p0U parameters (only those that are alpha and beta distribution parms)
                If valid And Not TmpTest(I).p0(0).DefinedThroughMoments Then
                    TmpValues(0) = TmpTest(I).p0(0).theta(0)
                    TmpValues(1) = TmpTest(I).p0(0).theta(1)
                    If Not IsNumeric(TmpValues(0)) Or Not IsNumeric(TmpValues(1)) Then
                        ErrorMsg = "Alpha & beta distribution parameters for Below-Detection Probability in Unexposed population must be numeric."
                        valid = False
                    Else
                        dbl(0) = CDbl(TmpValues(0))
                        dbl(1) = CDbl(TmpValues(1))
                        If dbl(0) <= 0 Or dbl(1) <= 0 Then
                            ErrorMsg = "Alpha & beta distribution parameters for Below-Detection Probability in Unexposed population must be positive."
                            valid = False
                        End If
                    End If
                End If
            End If


            If Not valid Then
                ' Exit For keeps ErrorTest and ErrorMsg from being overwritten by a later test.
                ErrorTest = I
                Exit For
            End If
        Next I
        If Not valid Then
            ' SetActiveTest stores the test currently shown before displaying the failing one, so
            ' no edits are lost and the bad entry is on screen under the message.
            SetActiveTest(ErrorTest)
            Msg = "Incorrect/incomplete value in " & NamedVar(ErrorTest) & " parameters"
            MsgBox(ErrorMsg, MsgBoxStyle.Critical, Msg)
        End If
        Return valid
    End Function


    ''' <summary>
    ''' On the first Load it wires the control arrays and labels; on later Loads in review mode it
    ''' resets the test names. In both cases it then activates SelectedTest without storing first.
    ''' </summary>
    Public Sub PriorDistrns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If FirstLoad Then

            ' Upper bounds come from the Max limits. The listbox mapping must hold as many rows as
            ' there can be previous priors.
            ReDim lboxPriorNo(1, Max.nprevious)
            ReDim VisiblePNullParms(Max.ntests)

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

            popmean(1) = popmeanE
            popmean(0) = popmeanU
            popsd(1) = popsdE
            popsd(0) = popsdU
            sdbetweenL(1) = sdbetweenEL
            sdbetweenL(0) = sdbetweenUL
            sdbetweenU(1) = sdbetweenEU
            sdbetweenU(0) = sdbetweenUU
            sdwithinL(1) = sdwithinEL
            sdwithinL(0) = sdwithinUL
            sdwithinU(1) = sdwithinEU
            sdwithinU(0) = sdwithinUU


            p0DefinedThroughMoments(1) = False
            p0DefinedThroughMoments(0) = False

            ' With a single test the Next button would only cycle back to the same test, so it is
            ' hidden.
            NextTestDescription.Visible = NVarsAnalyzed > 1

            For I As Integer = 0 To NVarsAnalyzed - 1
                ' DisplayedTestName adds the "<< " marker to the label of SelectedTest.
                testname(I).Text = DisplayedTestName(I)
                testname(I).Visible = True
                VisiblePNullParms(I) = False
            Next
            DisplayAppropriateTextBoxesAndLabels(SelectedTest)

            FirstLoad = False

        ElseIf RevwgParms Then

            For I As Integer = 0 To NVarsAnalyzed - 1
                ' All names are reset to the inactive form here; SetActiveTest below marks the
                ' selected one again.
                testname(I).Text = DisplayedTestName(I, True) 'Inactive test
            Next

        End If

        ' InitialActivation skips StoreCurrentTestParms, so TmpTest is not overwritten by whatever
        ' the controls held before any test was loaded.
        SetActiveTest(SelectedTest, True)

    End Sub

    ''' <summary>
    ''' Only enables or disables the inputs; their text is kept, and StoreCurrentTestParms discards
    ''' it while the box is checked.
    ''' </summary>
    Private Sub NoDetectionLimit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoDetectionLimit.CheckedChanged
        DetectionLimit.Enabled = Not (NoDetectionLimit.Checked)
        DetectionLimitScale.Enabled = Not (NoDetectionLimit.Checked)
        p0Ealpha.Enabled = Not (NoDetectionLimit.Checked)
        p0Ebeta.Enabled = Not (NoDetectionLimit.Checked)
        p0Ualpha.Enabled = Not (NoDetectionLimit.Checked)
        p0Ubeta.Enabled = Not (NoDetectionLimit.Checked)
    End Sub

#Region "Test selection"
    Private Sub testname0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname0.Click
        ' Clicking the active test is ignored; otherwise it would be stored and reloaded, clearing
        ' listbox selections and any prior shown from them.
        If SelectedTest = 0 Then Exit Sub
        SetActiveTest(0)
    End Sub

    Private Sub testname1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname1.Click
        If SelectedTest = 1 Then Exit Sub
        SetActiveTest(1)
    End Sub

    Private Sub testname2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname2.Click
        If SelectedTest = 2 Then Exit Sub
        SetActiveTest(2)
    End Sub

    Private Sub testname3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname3.Click
        If SelectedTest = 3 Then Exit Sub
        SetActiveTest(3)
    End Sub

    Private Sub testname4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname4.Click
        If SelectedTest = 4 Then Exit Sub
        SetActiveTest(4)
    End Sub

    Private Sub testname5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname5.Click
        If SelectedTest = 5 Then Exit Sub
        SetActiveTest(5)
    End Sub

    Private Sub testname6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname6.Click
        If SelectedTest = 6 Then Exit Sub
        SetActiveTest(6)
    End Sub

    Private Sub testname7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname7.Click
        If SelectedTest = 7 Then Exit Sub
        SetActiveTest(7)
    End Sub

    Private Sub testname8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname8.Click
        If SelectedTest = 8 Then Exit Sub
        SetActiveTest(8)
    End Sub

    Private Sub testname9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname9.Click
        If SelectedTest = 9 Then Exit Sub
        SetActiveTest(9)
    End Sub

    ''' <summary>
    ''' Order matters: the old test is stored and its label reset while SelectedTest still names it,
    ''' then SelectedTest changes and every control is refilled from TmpTest for the new test.
    ''' InitialActivation skips the storing step.
    ''' </summary>
    Private Sub SetActiveTest(ByVal testno As Integer, Optional ByVal InitialActivation As Boolean = False)

        If Not InitialActivation Then
            StoreCurrentTestParms()
            testname(SelectedTest).Text = DisplayedTestName(SelectedTest, True)
            testname(SelectedTest).BackColor = Color.Transparent
        End If

        listboxThisTest.Items.Clear()
        listboxOtherTests.Items.Clear()

        ' Inputs are enabled and cleared so a test without a detection limit does not show the
        ' previous test's values. Clearing a non-empty p0 box raises its TextChanged handler,
        ' which resets p0DefinedThroughMoments; DisplayPNullParms restores the flags below.
        DetectionLimit.Enabled = True
        DetectionLimitScale.Enabled = True
        p0Ealpha.Enabled = True
        p0Ebeta.Enabled = True
        p0Ualpha.Enabled = True
        p0Ubeta.Enabled = True

        DetectionLimit.Clear()
        p0Ealpha.Clear()
        p0Ebeta.Clear()
        p0Ualpha.Clear()
        p0Ubeta.Clear()

        ' From here on SelectedTest refers to the new test.
        SelectedTest = testno
        If TmpTest(SelectedTest).AnyDetectionLimit Then
            ' This assignment raises DetectionLimit_TextChanged when the text changes, which can
            ' reveal the probability controls for the new test.
            DetectionLimit.Text = TmpTest(SelectedTest).DetectionLimit
            ' CInt(True) is -1 in VB, so negating gives index 1 for log scale and 0 otherwise;
            ' StoreCurrentTestParms reads index 1 back as log scale.
            DetectionLimitScale.SelectedIndex = -CInt(TmpTest(SelectedTest).DetectionLimitLogScale)
            DisplayPNullParms(SelectedTest)
        End If
        ' CheckedChanged fires only if the value actually changes, so the enable lines below apply
        ' the same state either way.
        NoDetectionLimit.Checked = Not TmpTest(SelectedTest).AnyDetectionLimit

        DetectionLimit.Enabled = Not NoDetectionLimit.Checked
        DetectionLimitScale.Enabled = Not NoDetectionLimit.Checked
        p0Ealpha.Enabled = Not NoDetectionLimit.Checked
        p0Ebeta.Enabled = Not NoDetectionLimit.Checked
        p0Ualpha.Enabled = Not NoDetectionLimit.Checked
        p0Ubeta.Enabled = Not NoDetectionLimit.Checked


        CurrentTestLabel.Text = TmpTest(SelectedTest).Label

        For I As Integer = 0 To 1
            popmean(I).Text = TmpTest(SelectedTest).popmean(I)
            popsd(I).Text = TmpTest(SelectedTest).popsd(I)
            sdbetweenL(I).Text = TmpTest(SelectedTest).sdBetween(I, 0)
            sdbetweenU(I).Text = TmpTest(SelectedTest).sdBetween(I, 1)
            ' For other tests the within-SD boxes keep old text but are hidden by
            ' DisplayAppropriateTextBoxesAndLabels.
            If Test(SelectedTest).IndividualLevelMeans Then
                sdwithinL(I).Text = TmpTest(SelectedTest).sdWithin(I, 0)
                sdwithinU(I).Text = TmpTest(SelectedTest).sdWithin(I, 1)
            End If
        Next

        ' The scale choice only applies to log-scaled tests, matching the log-scale condition in
        ' StoreCurrentTestParms.
        DetectionLimitScale.Visible = Test(SelectedTest).logScale

        'Populate listbox of Previous priors
        For I As Integer = 0 To NPreviousPriors - 1
            ' Each previous prior lands in exactly one list, and its mapping row is the list's
            ' item count before the Add. Example: priors 0, 1, 2 with only 1 used for this test
            ' give lboxPriorNo(0,0)=1, lboxPriorNo(1,0)=0 and lboxPriorNo(1,1)=2.
            If PreviousPriorUsedForTest(I, SelectedTest) Then
                lboxPriorNo(0, listboxThisTest.Items.Count) = I
                listboxThisTest.Items.Add(PreviousPrior(I).Label)
            Else
                lboxPriorNo(1, listboxOtherTests.Items.Count) = I
                listboxOtherTests.Items.Add(PreviousPrior(I).Label)
            End If
        Next I
        If listboxThisTest.Items.Count > 0 Then
            lblThisTest.Text = "Priors previouly used for " & NamedVar(SelectedTest)
            lblThisTest.Visible = True
            listboxThisTest.Visible = True
        Else
            lblThisTest.Visible = False
            listboxThisTest.Visible = False
        End If
        listboxOtherTests.Visible = (listboxOtherTests.Items.Count > 0)
        lblOtherTests.Visible = (listboxOtherTests.Items.Count > 0)

        'Set visible text bboxes and labels
        lblBelowDetectionProbE.Visible = VisiblePNullParms(SelectedTest)
        ' Visibility comes from the per-test flag, so the controls reappear for any test whose
        ' detection limit was ever typed.
        lblBelowDetectionProbU.Visible = VisiblePNullParms(SelectedTest)
        lblBelowDetectionProbEalpha.Visible = VisiblePNullParms(SelectedTest)
        lblBelowDetectionProbEbeta.Visible = VisiblePNullParms(SelectedTest)
        lblBelowDetectionProbUalpha.Visible = VisiblePNullParms(SelectedTest)
        lblBelowDetectionProbUbeta.Visible = VisiblePNullParms(SelectedTest)
        p0Ealpha.Visible = VisiblePNullParms(SelectedTest)
        p0Ebeta.Visible = VisiblePNullParms(SelectedTest)
        p0Ualpha.Visible = VisiblePNullParms(SelectedTest)
        p0Ubeta.Visible = VisiblePNullParms(SelectedTest)
        moments2parmsE.Visible = VisiblePNullParms(SelectedTest)
        moments2parmsU.Visible = VisiblePNullParms(SelectedTest)

        DisplayAppropriateTextBoxesAndLabels(SelectedTest)

        ' The new test's label gets the "<< " marker and the Gold highlight that ok_Click removes.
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

    End Sub

    ''' <summary>
    ''' Copies the raw control text into TmpTest(SelectedTest) without parsing, so invalid entries
    ''' survive until ValidatedEntries reports them. It must run before SelectedTest changes.
    ''' </summary>
    Private Sub StoreCurrentTestParms()

        TmpTest(SelectedTest).AnyDetectionLimit = Not NoDetectionLimit.Checked
        If TmpTest(SelectedTest).AnyDetectionLimit Then
            TmpTest(SelectedTest).DetectionLimit = DetectionLimit.Text
            ' True only when the test is log-scaled and the second scale item is selected.
            TmpTest(SelectedTest).DetectionLimitLogScale = Test(SelectedTest).logScale And DetectionLimitScale.SelectedIndex = 1

            TmpTest(SelectedTest).p0(0).DefinedThroughMoments = p0DefinedThroughMoments(0)
            ' When moment-defined, theta holds the mean and SD kept from Moments2Parms, not the
            ' alpha/beta shown in the boxes.
            If p0DefinedThroughMoments(0) Then
                TmpTest(SelectedTest).p0(0).theta(0) = p0mu(0)
                TmpTest(SelectedTest).p0(0).theta(1) = p0sigma(0)
            Else
                TmpTest(SelectedTest).p0(0).theta(0) = p0Ualpha.Text
                TmpTest(SelectedTest).p0(0).theta(1) = p0Ubeta.Text
            End If

            TmpTest(SelectedTest).p0(1).DefinedThroughMoments = p0DefinedThroughMoments(1)
            If p0DefinedThroughMoments(1) Then
                TmpTest(SelectedTest).p0(1).theta(0) = p0mu(1)
                TmpTest(SelectedTest).p0(1).theta(1) = p0sigma(1)
            Else
                TmpTest(SelectedTest).p0(1).theta(0) = p0Ealpha.Text
                TmpTest(SelectedTest).p0(1).theta(1) = p0Ebeta.Text
            End If
        Else
            ' Without a detection limit, the limit and both p0 priors are blanked, so reselecting
            ' the test shows empty fields and ok_Click parses none of them.
            TmpTest(SelectedTest).DetectionLimit = String.Empty
            For I As Integer = 0 To 1
                TmpTest(SelectedTest).p0(I).DefinedThroughMoments = False
                TmpTest(SelectedTest).p0(I).theta(0) = String.Empty
                TmpTest(SelectedTest).p0(I).theta(1) = String.Empty
            Next
        End If

        TmpTest(SelectedTest).Label = CurrentTestLabel.Text

        TmpTest(SelectedTest).popmean(1) = popmeanE.Text
        TmpTest(SelectedTest).popsd(1) = popsdE.Text
        TmpTest(SelectedTest).sdBetween(1, 0) = sdbetweenEL.Text
        TmpTest(SelectedTest).sdBetween(1, 1) = sdbetweenEU.Text
        TmpTest(SelectedTest).popmean(0) = popmeanU.Text
        TmpTest(SelectedTest).popsd(0) = popsdU.Text
        TmpTest(SelectedTest).sdBetween(0, 0) = sdbetweenUL.Text
        TmpTest(SelectedTest).sdBetween(0, 1) = sdbetweenUU.Text

        ' Within-SD entries are kept only for individual-level tests, the same condition used for
        ' display, validation and conversion.
        If Test(SelectedTest).IndividualLevelMeans Then
            TmpTest(SelectedTest).sdWithin(1, 0) = sdwithinEL.Text
            TmpTest(SelectedTest).sdWithin(1, 1) = sdwithinEU.Text
            TmpTest(SelectedTest).sdWithin(0, 0) = sdwithinUL.Text
            TmpTest(SelectedTest).sdWithin(0, 1) = sdwithinUU.Text
        End If

    End Sub

    ''' <summary>
    ''' Returns NamedVar(testno), prefixed with "&lt;&lt; " when it is the active test unless
    ''' ForceInactive is set. Example: for a test named X, the active label reads "&lt;&lt; X".
    ''' </summary>
    Private Function DisplayedTestName(ByVal testno As Integer, Optional ByVal ForceInactive As Boolean = False) As String
        Dim TmpLabel As String = NamedVar(testno)

        If testno = SelectedTest And Not ForceInactive Then
            TmpLabel = "<< " & TmpLabel
        End If

        Return TmpLabel
    End Function


    ''' <summary>
    ''' testno here is a PreviousPrior index. The prior is only copied into the controls, including
    ''' the label box; it reaches TmpTest on the next StoreCurrentTestParms.
    ''' </summary>
    Private Sub DisplayPrior(ByVal testno As Integer)

        CurrentTestLabel.Text = PreviousPrior(testno).Label

        popmeanE.Text = PreviousPrior(testno).popmean(1)
        popsdE.Text = PreviousPrior(testno).popsd(1)
        sdbetweenEL.Text = PreviousPrior(testno).sdBetween(1, 0)
        sdbetweenEU.Text = PreviousPrior(testno).sdBetween(1, 1)
        popmeanU.Text = PreviousPrior(testno).popmean(0)
        popsdU.Text = PreviousPrior(testno).popsd(0)
        sdbetweenUL.Text = PreviousPrior(testno).sdBetween(0, 0)
        sdbetweenUU.Text = PreviousPrior(testno).sdBetween(0, 1)

        If Test(SelectedTest).IndividualLevelMeans Then
            sdwithinEL.Text = PreviousPrior(testno).sdWithin(1, 0)
            sdwithinEU.Text = PreviousPrior(testno).sdWithin(1, 1)
            sdwithinUL.Text = PreviousPrior(testno).sdWithin(0, 0)
            sdwithinUU.Text = PreviousPrior(testno).sdWithin(0, 1)
        End If

        DetectionLimit.Enabled = True
        ' Unchecking first enables the detection-limit inputs while they are filled; the final
        ' line sets the checkbox to the prior's real state.
        NoDetectionLimit.Checked = False
        DetectionLimitScale.SelectedIndex = -CInt(PreviousPrior(testno).DetectionLimitLogScale)
        If PreviousPrior(testno).AnyDetectionLimit Then
            DetectionLimit.Text = PreviousPrior(testno).DetectionLimit
            ' fromPrevious makes DisplayPNullParms read PreviousPrior(testno) instead of TmpTest.
            DisplayPNullParms(testno, True)
        Else
            DetectionLimit.Clear()
            p0Ealpha.Clear()
            p0Ebeta.Clear()
            p0Ualpha.Clear()
            p0Ubeta.Clear()
        End If
        NoDetectionLimit.Checked = Not PreviousPrior(testno).AnyDetectionLimit
    End Sub
#End Region



    Private Sub listboxThisTest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxThisTest.SelectedIndexChanged
        Dim i As Integer = listboxThisTest.SelectedIndex
        ' ClearSelected on the other list raises its SelectedIndexChanged with index -1, which
        ' this guard ignores. Clearing the other list keeps only one prior highlighted.
        If i >= 0 Then
            listboxOtherTests.ClearSelected()
            DisplayPrior(lboxPriorNo(0, i))
        End If
    End Sub

    Private Sub listboxOtherTests_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxOtherTests.SelectedIndexChanged
        Dim i As Integer = listboxOtherTests.SelectedIndex
        If i >= 0 Then
            listboxThisTest.ClearSelected()
            DisplayPrior(lboxPriorNo(1, i))
        End If
    End Sub


    Private Sub NextTestDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextTestDescription.Click
        ' Wraps around: with three tests, from test 2 it goes to test 0.
        Dim NextTest As Integer = SelectedTest + 1
        If NextTest = NVarsAnalyzed Then
            NextTest = 0
        End If
        SetActiveTest(NextTest)
    End Sub

    Private Sub DetectionLimit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetectionLimit.TextChanged
        ' Reveals the below-detection probability controls on the first text change for the active
        ' test and records that in VisiblePNullParms. Programmatic assignments such as the one in
        ' SetActiveTest also raise this event.
        If Not VisiblePNullParms(SelectedTest) Then
            VisiblePNullParms(SelectedTest) = True
            lblBelowDetectionProbE.Visible = True
            lblBelowDetectionProbU.Visible = True
            lblBelowDetectionProbEalpha.Visible = True
            lblBelowDetectionProbEbeta.Visible = True
            lblBelowDetectionProbUalpha.Visible = True
            lblBelowDetectionProbUbeta.Visible = True
            p0Ealpha.Visible = True
            p0Ebeta.Visible = True
            p0Ualpha.Visible = True
            p0Ubeta.Visible = True
            moments2parmsE.Visible = True
            moments2parmsU.Visible = True
        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        OpenWithDefaultProgram(InstructionsManual)
    End Sub



    ''' <summary>
    ''' For each group it loads the moments flag and shows the prior. Alpha/beta priors go straight
    ''' into the boxes and the stored moments are blanked. Moment priors keep mu and sigma and have
    ''' alpha/beta computed for display by ComputeBetaParms. The flag is set to True again
    ''' afterwards because writes to the p0 boxes raise their TextChanged handlers, which clear it.
    ''' </summary>
    Private Sub DisplayPNullParms(ByVal testno As Integer, Optional ByVal fromPrevious As Boolean = False)
        If fromPrevious Then
            p0DefinedThroughMoments(0) = PreviousPrior(testno).p0(0).DefinedThroughMoments
            If Not p0DefinedThroughMoments(0) Then
                p0Ualpha.Text = PreviousPrior(testno).p0(0).theta(0)
                p0Ubeta.Text = PreviousPrior(testno).p0(0).theta(1)
                p0mu(0) = String.Empty
                p0sigma(0) = String.Empty
            Else
                p0mu(0) = PreviousPrior(testno).p0(0).theta(0)
                p0sigma(0) = PreviousPrior(testno).p0(0).theta(1)
                ComputeBetaParms(p0Ualpha.Text, p0Ubeta.Text, p0mu(0), p0sigma(0))
                p0DefinedThroughMoments(0) = True
            End If

            p0DefinedThroughMoments(1) = PreviousPrior(testno).p0(1).DefinedThroughMoments
            If Not p0DefinedThroughMoments(1) Then
                p0Ealpha.Text = PreviousPrior(testno).p0(1).theta(0)
                p0Ebeta.Text = PreviousPrior(testno).p0(1).theta(1)
                p0mu(1) = String.Empty
                p0sigma(1) = String.Empty
            Else
                p0mu(1) = PreviousPrior(testno).p0(1).theta(0)
                p0sigma(1) = PreviousPrior(testno).p0(1).theta(1)
                ComputeBetaParms(p0Ealpha.Text, p0Ebeta.Text, p0mu(1), p0sigma(1))
                p0DefinedThroughMoments(1) = True
            End If

        Else

            p0DefinedThroughMoments(0) = TmpTest(testno).p0(0).DefinedThroughMoments
            If Not p0DefinedThroughMoments(0) Then
                p0Ualpha.Text = TmpTest(testno).p0(0).theta(0)
                p0Ubeta.Text = TmpTest(testno).p0(0).theta(1)
                p0mu(0) = String.Empty
                p0sigma(0) = String.Empty
            Else
                p0mu(0) = TmpTest(testno).p0(0).theta(0)
                p0sigma(0) = TmpTest(testno).p0(0).theta(1)
                ComputeBetaParms(p0Ualpha.Text, p0Ubeta.Text, p0mu(0), p0sigma(0))
                p0DefinedThroughMoments(0) = True
            End If

            p0DefinedThroughMoments(1) = TmpTest(testno).p0(1).DefinedThroughMoments
            If Not p0DefinedThroughMoments(1) Then
                p0Ealpha.Text = TmpTest(testno).p0(1).theta(0)
                p0Ebeta.Text = TmpTest(testno).p0(1).theta(1)
                p0mu(1) = String.Empty
                p0sigma(1) = String.Empty
            Else
                p0mu(1) = TmpTest(testno).p0(1).theta(0)
                p0sigma(1) = TmpTest(testno).p0(1).theta(1)
                ComputeBetaParms(p0Ealpha.Text, p0Ebeta.Text, p0mu(1), p0sigma(1))
                p0DefinedThroughMoments(1) = True
            End If
        End If
    End Sub

    Private Sub moments2parmsE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moments2parmsE.Click
        ' Opens Moments2Parms for the exposed group (I = 1). It preloads stored moments if there
        ' are any; otherwise it prevalidates the alpha/beta boxes and seeds the dialog from them,
        ' or from the last moments when the boxes are empty. This form is hidden while the modal
        ' dialog is open.
        Dim p0m2p As New Moments2Parms
        Dim valid As Boolean = True
        Dim I As Integer = 1

        p0m2p.DefinedThroughMoments = p0DefinedThroughMoments(I)
        If p0DefinedThroughMoments(I) Then
            p0m2p.mu.Text = p0mu(I)
            p0m2p.sigma.Text = p0sigma(I)
        Else
            'No moments assigned.  Check if alpha & beta are.
            valid = PreValidatedParms(I)
            If valid Then
                'Check if there are any prev numeric values for alpha & beta to initialize parms
                If Len(p0Ealpha.Text) > 0 Then
                    p0m2p.alpha = p0Ealpha.Text
                    p0m2p.beta = p0Ebeta.Text
                Else 'Use moments computed from previous alpha & beta params
                    p0m2p.LastMu = p0mu(I)
                    p0m2p.LastSigma = p0sigma(I)

                End If
            End If
        End If

        If valid Then
            p0m2p.parm = "Below-Detection Probability for " & AnalyzedVar(SelectedTest) & " in " & Status(I) & " population"
            Me.Hide()
            p0m2p.ShowDialog()
            Me.Show()
            If p0m2p.AnyChange Then
                'Convert to new values
                p0Ealpha.Text = p0m2p.alpha
                p0Ebeta.Text = p0m2p.beta

                p0mu(I) = p0m2p.mu.Text
                p0sigma(I) = p0m2p.sigma.Text
                p0DefinedThroughMoments(I) = True

            End If

        Else
            ' PreValidatedParms has just set this flag for the current entry.
            If AnyCommaInNumericEntry Then
                MsgBox(AnyCommaInNumericEntryMsg)
            Else
                MsgBox("Below-Detection Probability beta parameters must all be positive.")
            End If
        End If
    End Sub

    Private Sub moments2parmsU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moments2parmsU.Click
        ' Same flow as moments2parmsE_Click for the unexposed group (I = 0), using the p0U boxes.
        Dim p0m2p As New Moments2Parms
        Dim valid As Boolean = True
        Dim I As Integer = 0
        p0m2p.DefinedThroughMoments = p0DefinedThroughMoments(I)
        If p0DefinedThroughMoments(I) Then
            p0m2p.mu.Text = p0mu(I)
            p0m2p.sigma.Text = p0sigma(I)
        Else
            'No moments assigned.  Check if alpha & beta are.
            valid = PreValidatedParms(I)
            If valid Then
                'Check if there are any prev numeric values for alpha & beta to initialize parms
                If Len(p0Ualpha.Text) > 0 Then
                    p0m2p.alpha = p0Ualpha.Text
                    p0m2p.beta = p0Ubeta.Text
                Else 'Use moments computed from previous alpha & beta params
                    p0m2p.LastMu = p0mu(I)
                    p0m2p.LastSigma = p0sigma(I)

                End If
            End If
        End If

        If valid Then
            p0m2p.parm = "Below-Detection Probability for " & AnalyzedVar(SelectedTest) & " in " & Status(I) & " population"
            Me.Hide()
            p0m2p.ShowDialog()
            Me.Show()
            If p0m2p.AnyChange Then
                'Convert to new values
                p0Ualpha.Text = p0m2p.alpha
                p0Ubeta.Text = p0m2p.beta

                p0mu(I) = p0m2p.mu.Text
                p0sigma(I) = p0m2p.sigma.Text
                ' Set after the text writes, whose TextChanged handlers clear it.
                p0DefinedThroughMoments(I) = True

            End If
        Else
            If AnyCommaInNumericEntry Then
                MsgBox(AnyCommaInNumericEntryMsg)
            Else
                MsgBox("Below-Detection Probability beta parameters must all be positive.")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Two empty boxes count as valid because there is nothing to check. Otherwise both must be
    ''' numeric, free of a forbidden decimal character and strictly positive. Example: alpha "2"
    ''' with beta "" fails because IsNumeric("") is False. AnyCommaInNumericEntry is reset on each
    ''' call.
    ''' </summary>
    Public Function PreValidatedParms(ByVal group As Integer) As Boolean
        Dim valid As Boolean = True
        Dim dbl1 As Double
        Dim dbl2 As Double
        AnyCommaInNumericEntry = False
        If group = 1 Then
            If p0Ealpha.TextLength > 0 Or p0Ebeta.TextLength > 0 Then
                If IsNumeric(p0Ealpha.Text) And IsNumeric(p0Ebeta.Text) Then
                    ' IsNumeric can accept text containing a comma, so this separate check is what
                    ' catches it and sets the comma flag.
                    If ForbiddenDecimalCharacter(p0Ealpha.Text, p0Ebeta.Text) Then
                        valid = False
                        AnyCommaInNumericEntry = True
                    Else
                        dbl1 = CDbl(p0Ealpha.Text)
                        dbl2 = CDbl(p0Ebeta.Text)
                        If dbl1 <= 0 Or dbl2 <= 0 Then
                            valid = False
                        End If
                    End If
                Else
                    valid = False
                End If
            End If
        Else
            If p0Ualpha.TextLength > 0 Or p0Ubeta.TextLength > 0 Then
                If IsNumeric(p0Ualpha.Text) And IsNumeric(p0Ubeta.Text) Then
                    If ForbiddenDecimalCharacter(p0Ualpha.Text, p0Ubeta.Text) Then
                        valid = False
                        AnyCommaInNumericEntry = True
                    Else
                        dbl1 = CDbl(p0Ualpha.Text)
                        dbl2 = CDbl(p0Ubeta.Text)
                        If dbl1 <= 0 Or dbl2 <= 0 Then
                            valid = False
                        End If
                    End If
                Else
                    valid = False
                End If
            End If
        End If
        Return valid
    End Function

    ''' <summary>
    ''' Any edit, including a programmatic one, marks the exposed prior as alpha/beta form, so
    ''' StoreCurrentTestParms stores the box text instead of the moments.
    ''' </summary>
    Private Sub p0Ealpha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p0Ealpha.TextChanged
        p0DefinedThroughMoments(1) = False
    End Sub

    Private Sub p0Ebeta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p0Ebeta.TextChanged
        p0DefinedThroughMoments(1) = False
    End Sub

    ''' <summary>
    ''' Same rule for the unexposed group's prior.
    ''' </summary>
    Private Sub p0Ualpha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p0Ualpha.TextChanged
        p0DefinedThroughMoments(0) = False
    End Sub

    Private Sub p0Ubeta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p0Ubeta.TextChanged
        p0DefinedThroughMoments(0) = False
    End Sub


    ''' <summary>
    ''' Within-SD controls appear only for tests with individual-level means, and the between-SD
    ''' labels read "SD Between" or plain "SD", the same wording ValidatedEntries uses in its
    ''' messages.
    ''' </summary>
    Private Sub DisplayAppropriateTextBoxesAndLabels(ByVal testno As Integer)

        Dim AnyIndividualLevelValue As Boolean = Test(testno).IndividualLevelMeans

        lblIndividualVariationE.Visible = AnyIndividualLevelValue
        lblIndividualVariationU.Visible = AnyIndividualLevelValue

        lblSDWithinE.Visible = AnyIndividualLevelValue
        lblSDWithinU.Visible = AnyIndividualLevelValue
        lblSDWithinLLE.Visible = AnyIndividualLevelValue
        lblSDWithinULE.Visible = AnyIndividualLevelValue
        lblSDWithinLLU.Visible = AnyIndividualLevelValue
        lblSDWithinULU.Visible = AnyIndividualLevelValue
        sdwithinEL.Visible = AnyIndividualLevelValue
        sdwithinEU.Visible = AnyIndividualLevelValue
        sdwithinUL.Visible = AnyIndividualLevelValue
        sdwithinUU.Visible = AnyIndividualLevelValue

        lblIndividualMeansVariationE.Visible = AnyIndividualLevelValue
        lblIndividualMeansVariationU.Visible = AnyIndividualLevelValue

        Dim teststring As String = CStr(IIf(AnyIndividualLevelValue, "SD Between", "SD"))
        lblSDBetweenE.Text = teststring
        lblSDBetweenU.Text = teststring

    End Sub

End Class
