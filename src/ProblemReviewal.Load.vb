' ProblemReviewal - Review/edit data parameters and specify the multivariate analysis problem.

Option Explicit On

Partial Public Class ProblemReviewal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sections guarded by FirstLoad run only once. Later loads refresh only the sections tied to
    ''' the edit code in No. The click handlers below set ReviewLogOrNot for names,
    ''' ReviewPriorDistrn for priors and detection limits, and ReviewInits for initial values;
    ''' ReviewPrevalencePrior and ReviewGroupsWithHigherExpectedValues also select sections here.
    ''' </summary>
    Private Sub ProblemReviewal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Specify the problem.

        Dim varname(1) As String
        ' Holds up to three entries, one each for the exposed, unexposed and unclassified data
        ' files, packed from index 0 in that order so the first file found always lands in slot 0.
        Dim datafilename(2), datafilepath(2) As String
        Dim i, j, k As Integer
        ' True when the exposed group is the one marked as having the larger mean; it picks which
        ' of the two HigherMeanIn labels for a variable is shown.
        Dim PopMeanFixed As Boolean

        ' Determine whether any variable has individual-level means or a global mean.

        If FirstLoad Then

            ' Sets the two flags from each analyzed variable's IndividualLevelMeans. Both can end
            ' up True, for example with flags [True, False] for two variables. The flags are only
            ' ever set to True here and this block runs once, so they keep their first-load values
            ' for the life of the form.
            For k = 0 To Main.NVarsAnalyzed - 1
                If Main.Test(k).IndividualLevelMeans Then
                    AnyIndividualMeans = True
                Else
                    AnyGlobalMean = True
                End If
            Next
            ' Collects the designer controls into two-dimensional arrays. The first index is the
            ' group (1 for the E controls, 0 for the U controls) and the second is the variable
            ' number 0 to 9, so later loops can address any cell as (group, variable).
            PopMeanPrior(1, 0) = PopMeanPriorE0
            PopMeanPrior(0, 0) = PopMeanPriorU0
            PopMeanPrior(1, 1) = PopMeanPriorE1
            PopMeanPrior(0, 1) = PopMeanPriorU1
            PopMeanPrior(1, 2) = PopMeanPriorE2
            PopMeanPrior(0, 2) = PopMeanPriorU2
            PopMeanPrior(1, 3) = PopMeanPriorE3
            PopMeanPrior(0, 3) = PopMeanPriorU3
            PopMeanPrior(1, 4) = PopMeanPriorE4
            PopMeanPrior(0, 4) = PopMeanPriorU4
            PopMeanPrior(1, 5) = PopMeanPriorE5
            PopMeanPrior(0, 5) = PopMeanPriorU5
            PopMeanPrior(1, 6) = PopMeanPriorE6
            PopMeanPrior(0, 6) = PopMeanPriorU6
            PopMeanPrior(1, 7) = PopMeanPriorE7
            PopMeanPrior(0, 7) = PopMeanPriorU7
            PopMeanPrior(1, 8) = PopMeanPriorE8
            PopMeanPrior(0, 8) = PopMeanPriorU8
            PopMeanPrior(1, 9) = PopMeanPriorE9
            PopMeanPrior(0, 9) = PopMeanPriorU9
            ' Same (group, variable) mapping for the between-subject SD prior cells.
            SDBetweenPrior(1, 0) = SDBetweenPriorE0
            SDBetweenPrior(0, 0) = SDBetweenPriorU0
            SDBetweenPrior(1, 1) = SDBetweenPriorE1
            SDBetweenPrior(0, 1) = SDBetweenPriorU1
            SDBetweenPrior(1, 2) = SDBetweenPriorE2
            SDBetweenPrior(0, 2) = SDBetweenPriorU2
            SDBetweenPrior(1, 3) = SDBetweenPriorE3
            SDBetweenPrior(0, 3) = SDBetweenPriorU3
            SDBetweenPrior(1, 4) = SDBetweenPriorE4
            SDBetweenPrior(0, 4) = SDBetweenPriorU4
            SDBetweenPrior(1, 5) = SDBetweenPriorE5
            SDBetweenPrior(0, 5) = SDBetweenPriorU5
            SDBetweenPrior(1, 6) = SDBetweenPriorE6
            SDBetweenPrior(0, 6) = SDBetweenPriorU6
            SDBetweenPrior(1, 7) = SDBetweenPriorE7
            SDBetweenPrior(0, 7) = SDBetweenPriorU7
            SDBetweenPrior(1, 8) = SDBetweenPriorE8
            SDBetweenPrior(0, 8) = SDBetweenPriorU8
            SDBetweenPrior(1, 9) = SDBetweenPriorE9
            SDBetweenPrior(0, 9) = SDBetweenPriorU9
            ' Same (group, variable) mapping for the within-subject SD prior cells. These are only
            ' filled and shown for variables with individual-level means.
            SDWithinPrior(1, 0) = SDWithinPriorE0
            SDWithinPrior(0, 0) = SDWithinPriorU0
            SDWithinPrior(1, 1) = SDWithinPriorE1
            SDWithinPrior(0, 1) = SDWithinPriorU1
            SDWithinPrior(1, 2) = SDWithinPriorE2
            SDWithinPrior(0, 2) = SDWithinPriorU2
            SDWithinPrior(1, 3) = SDWithinPriorE3
            SDWithinPrior(0, 3) = SDWithinPriorU3
            SDWithinPrior(1, 4) = SDWithinPriorE4
            SDWithinPrior(0, 4) = SDWithinPriorU4
            SDWithinPrior(1, 5) = SDWithinPriorE5
            SDWithinPrior(0, 5) = SDWithinPriorU5
            SDWithinPrior(1, 6) = SDWithinPriorE6
            SDWithinPrior(0, 6) = SDWithinPriorU6
            SDWithinPrior(1, 7) = SDWithinPriorE7
            SDWithinPrior(0, 7) = SDWithinPriorU7
            SDWithinPrior(1, 8) = SDWithinPriorE8
            SDWithinPrior(0, 8) = SDWithinPriorU8
            SDWithinPrior(1, 9) = SDWithinPriorE9
            SDWithinPrior(0, 9) = SDWithinPriorU9
            ' Beta labels, one pair per variable. Only the exposed one gets text ("Beta" or "No
            ' detection limit"); the unexposed one is hidden when the variable has no detection
            ' limit.
            lblBeta(1, 0) = betaE0
            lblBeta(0, 0) = betaU0
            lblBeta(1, 1) = betaE1
            lblBeta(0, 1) = betaU1
            lblBeta(1, 2) = betaE2
            lblBeta(0, 2) = betaU2
            lblBeta(1, 3) = betaE3
            lblBeta(0, 3) = betaU3
            lblBeta(1, 4) = betaE4
            lblBeta(0, 4) = betaU4
            lblBeta(1, 5) = betaE5
            lblBeta(0, 5) = betaU5
            lblBeta(1, 6) = betaE6
            lblBeta(0, 6) = betaU6
            lblBeta(1, 7) = betaE7
            lblBeta(0, 7) = betaU7
            lblBeta(1, 8) = betaE8
            lblBeta(0, 8) = betaU8
            lblBeta(1, 9) = betaE9
            lblBeta(0, 9) = betaU9
            ' Initial-value cells for the proportion below the detection limit, in the same
            ' (group, variable) layout.
            BelowDetectionLimitInit(1, 0) = BelowDetectionLimitInitE0
            BelowDetectionLimitInit(0, 0) = BelowDetectionLimitInitU0
            BelowDetectionLimitInit(1, 1) = BelowDetectionLimitInitE1
            BelowDetectionLimitInit(0, 1) = BelowDetectionLimitInitU1
            BelowDetectionLimitInit(1, 2) = BelowDetectionLimitInitE2
            BelowDetectionLimitInit(0, 2) = BelowDetectionLimitInitU2
            BelowDetectionLimitInit(1, 3) = BelowDetectionLimitInitE3
            BelowDetectionLimitInit(0, 3) = BelowDetectionLimitInitU3
            BelowDetectionLimitInit(1, 4) = BelowDetectionLimitInitE4
            BelowDetectionLimitInit(0, 4) = BelowDetectionLimitInitU4
            BelowDetectionLimitInit(1, 5) = BelowDetectionLimitInitE5
            BelowDetectionLimitInit(0, 5) = BelowDetectionLimitInitU5
            BelowDetectionLimitInit(1, 6) = BelowDetectionLimitInitE6
            BelowDetectionLimitInit(0, 6) = BelowDetectionLimitInitU6
            BelowDetectionLimitInit(1, 7) = BelowDetectionLimitInitE7
            BelowDetectionLimitInit(0, 7) = BelowDetectionLimitInitU7
            BelowDetectionLimitInit(1, 8) = BelowDetectionLimitInitE8
            BelowDetectionLimitInit(0, 8) = BelowDetectionLimitInitU8
            BelowDetectionLimitInit(1, 9) = BelowDetectionLimitInitE9
            BelowDetectionLimitInit(0, 9) = BelowDetectionLimitInitU9
            ' Prior cells for the proportion below the detection limit. Their text gives the two
            ' parameters of p0 for each group.
            BelowDetectionLimitPrior(1, 0) = BelowDetectionLimitPriorE0
            BelowDetectionLimitPrior(0, 0) = BelowDetectionLimitPriorU0
            BelowDetectionLimitPrior(1, 1) = BelowDetectionLimitPriorE1
            BelowDetectionLimitPrior(0, 1) = BelowDetectionLimitPriorU1
            BelowDetectionLimitPrior(1, 2) = BelowDetectionLimitPriorE2
            BelowDetectionLimitPrior(0, 2) = BelowDetectionLimitPriorU2
            BelowDetectionLimitPrior(1, 3) = BelowDetectionLimitPriorE3
            BelowDetectionLimitPrior(0, 3) = BelowDetectionLimitPriorU3
            BelowDetectionLimitPrior(1, 4) = BelowDetectionLimitPriorE4
            BelowDetectionLimitPrior(0, 4) = BelowDetectionLimitPriorU4
            BelowDetectionLimitPrior(1, 5) = BelowDetectionLimitPriorE5
            BelowDetectionLimitPrior(0, 5) = BelowDetectionLimitPriorU5
            BelowDetectionLimitPrior(1, 6) = BelowDetectionLimitPriorE6
            BelowDetectionLimitPrior(0, 6) = BelowDetectionLimitPriorU6
            BelowDetectionLimitPrior(1, 7) = BelowDetectionLimitPriorE7
            BelowDetectionLimitPrior(0, 7) = BelowDetectionLimitPriorU7
            BelowDetectionLimitPrior(1, 8) = BelowDetectionLimitPriorE8
            BelowDetectionLimitPrior(0, 8) = BelowDetectionLimitPriorU8
            BelowDetectionLimitPrior(1, 9) = BelowDetectionLimitPriorE9
            BelowDetectionLimitPrior(0, 9) = BelowDetectionLimitPriorU9

            ' Specify the initial values to be used in all multivariate analyses.

            PopMeanInit(1, 0) = PopMeanInitE0
            PopMeanInit(0, 0) = PopMeanInitU0
            PopMeanInit(1, 1) = PopMeanInitE1
            PopMeanInit(0, 1) = PopMeanInitU1
            PopMeanInit(1, 2) = PopMeanInitE2
            PopMeanInit(0, 2) = PopMeanInitU2
            PopMeanInit(1, 3) = PopMeanInitE3
            PopMeanInit(0, 3) = PopMeanInitU3
            PopMeanInit(1, 4) = PopMeanInitE4
            PopMeanInit(0, 4) = PopMeanInitU4
            PopMeanInit(1, 5) = PopMeanInitE5
            PopMeanInit(0, 5) = PopMeanInitU5
            PopMeanInit(1, 6) = PopMeanInitE6
            PopMeanInit(0, 6) = PopMeanInitU6
            PopMeanInit(1, 7) = PopMeanInitE7
            PopMeanInit(0, 7) = PopMeanInitU7
            PopMeanInit(1, 8) = PopMeanInitE8
            PopMeanInit(0, 8) = PopMeanInitU8
            PopMeanInit(1, 9) = PopMeanInitE9
            PopMeanInit(0, 9) = PopMeanInitU9
            ' Same (group, variable) mapping for the between-subject SD initial values.
            SDBetweenInit(1, 0) = SDBetweenInitE0
            SDBetweenInit(0, 0) = SDBetweenInitU0
            SDBetweenInit(1, 1) = SDBetweenInitE1
            SDBetweenInit(0, 1) = SDBetweenInitU1
            SDBetweenInit(1, 2) = SDBetweenInitE2
            SDBetweenInit(0, 2) = SDBetweenInitU2
            SDBetweenInit(1, 3) = SDBetweenInitE3
            SDBetweenInit(0, 3) = SDBetweenInitU3
            SDBetweenInit(1, 4) = SDBetweenInitE4
            SDBetweenInit(0, 4) = SDBetweenInitU4
            SDBetweenInit(1, 5) = SDBetweenInitE5
            SDBetweenInit(0, 5) = SDBetweenInitU5
            SDBetweenInit(1, 6) = SDBetweenInitE6
            SDBetweenInit(0, 6) = SDBetweenInitU6
            SDBetweenInit(1, 7) = SDBetweenInitE7
            SDBetweenInit(0, 7) = SDBetweenInitU7
            SDBetweenInit(1, 8) = SDBetweenInitE8
            SDBetweenInit(0, 8) = SDBetweenInitU8
            SDBetweenInit(1, 9) = SDBetweenInitE9
            SDBetweenInit(0, 9) = SDBetweenInitU9
            ' Same (group, variable) mapping for the within-subject SD initial values.
            SDWithinInit(1, 0) = SDWithinInitE0
            SDWithinInit(0, 0) = SDWithinInitU0
            SDWithinInit(1, 1) = SDWithinInitE1
            SDWithinInit(0, 1) = SDWithinInitU1
            SDWithinInit(1, 2) = SDWithinInitE2
            SDWithinInit(0, 2) = SDWithinInitU2
            SDWithinInit(1, 3) = SDWithinInitE3
            SDWithinInit(0, 3) = SDWithinInitU3
            SDWithinInit(1, 4) = SDWithinInitE4
            SDWithinInit(0, 4) = SDWithinInitU4
            SDWithinInit(1, 5) = SDWithinInitE5
            SDWithinInit(0, 5) = SDWithinInitU5
            SDWithinInit(1, 6) = SDWithinInitE6
            SDWithinInit(0, 6) = SDWithinInitU6
            SDWithinInit(1, 7) = SDWithinInitE7
            SDWithinInit(0, 7) = SDWithinInitU7
            SDWithinInit(1, 8) = SDWithinInitE8
            SDWithinInit(0, 8) = SDWithinInitU8
            SDWithinInit(1, 9) = SDWithinInitE9
            SDWithinInit(0, 9) = SDWithinInitU9
            ' The SD symbol and its explanation are shown only when variables of both kinds are
            ' analyzed, because the SD column then means different things for different rows. When
            ' no variable has individual-level means, the column header is simply renamed.
            If AnyIndividualMeans Then
                If AnyGlobalMean Then
                    lblSymbol4SD.Visible = True
                    lblSymbol4SDExplanation.Visible = True
                    lblSD4VariablesWithGlobalMean.Visible = True
                End If
            Else
                ' With only global means there is a single SD per variable, so the between-subject
                ' header is relabelled "SD".
                lblSDBetween.Text = "SD"
            End If
            ' The whole within-subject SD column, including its separator, header and both
            ' subheaders, is hidden when no analyzed variable has individual-level means.
            sepVBarSDWithin.Visible = AnyIndividualMeans
            lblSDWithin.Visible = AnyIndividualMeans
            lblSDWithinPriorDistrn.Visible = AnyIndividualMeans
            lblSDWithinInits.Visible = AnyIndividualMeans
            ' Detection-limit labels are indexed by variable only, not by group: one sentence per
            ' variable covers both groups.
            DetectionLimit(0) = DetectionLimit0 : DetectionLimit(1) = DetectionLimit1 : DetectionLimit(2) = DetectionLimit2 : DetectionLimit(3) = DetectionLimit3 : DetectionLimit(4) = DetectionLimit4
            DetectionLimit(5) = DetectionLimit5 : DetectionLimit(6) = DetectionLimit6 : DetectionLimit(7) = DetectionLimit7 : DetectionLimit(8) = DetectionLimit8 : DetectionLimit(9) = DetectionLimit9
            ' Name, exposed and unexposed row labels are also indexed by variable only.
            lblTestname(0) = testname0 : lblTestname(1) = testname1 : lblTestname(2) = testname2 : lblTestname(3) = testname3 : lblTestname(4) = testname4
            lblTestname(5) = testname5 : lblTestname(6) = testname6 : lblTestname(7) = testname7 : lblTestname(8) = testname8 : lblTestname(9) = testname9
            lblExposed(0) = exposed0 : lblExposed(1) = exposed1 : lblExposed(2) = exposed2 : lblExposed(3) = exposed3 : lblExposed(4) = exposed4
            lblExposed(5) = exposed5 : lblExposed(6) = exposed6 : lblExposed(7) = exposed7 : lblExposed(8) = exposed8 : lblExposed(9) = exposed9
            lblUnexposed(0) = unexposed0 : lblUnexposed(1) = unexposed1 : lblUnexposed(2) = unexposed2 : lblUnexposed(3) = unexposed3 : lblUnexposed(4) = unexposed4
            lblUnexposed(5) = unexposed5 : lblUnexposed(6) = unexposed6 : lblUnexposed(7) = unexposed7 : lblUnexposed(8) = unexposed8 : lblUnexposed(9) = unexposed9
            ' Pairs of labels telling in which group the mean is higher, indexed as (group,
            ' variable) like the other arrays.
            HigherMeanIn(1, 0) = HigherMean0InExposed : HigherMeanIn(0, 0) = HigherMean0InUnexposed : HigherMeanIn(1, 1) = HigherMean1InExposed : HigherMeanIn(0, 1) = HigherMean1InUnexposed : HigherMeanIn(1, 2) = HigherMean2InExposed : HigherMeanIn(0, 2) = HigherMean2InUnexposed
            HigherMeanIn(1, 3) = HigherMean3InExposed : HigherMeanIn(0, 3) = HigherMean3InUnexposed : HigherMeanIn(1, 4) = HigherMean4InExposed : HigherMeanIn(0, 4) = HigherMean4InUnexposed : HigherMeanIn(1, 5) = HigherMean5InExposed : HigherMeanIn(0, 5) = HigherMean5InUnexposed
            HigherMeanIn(1, 6) = HigherMean6InExposed : HigherMeanIn(0, 6) = HigherMean6InUnexposed : HigherMeanIn(1, 7) = HigherMean7InExposed : HigherMeanIn(0, 7) = HigherMean7InUnexposed : HigherMeanIn(0, 8) = HigherMean8InUnexposed : HigherMeanIn(1, 8) = HigherMean8InExposed
            HigherMeanIn(0, 9) = HigherMean9InUnexposed : HigherMeanIn(1, 9) = HigherMean9InExposed

            ' Make the controls of the variables analyzed visible and hide the others.

            For k = 0 To 9
                PopMeanPrior(1, k).Visible = Main.NVarsAnalyzed > k
                PopMeanPrior(0, k).Visible = Main.NVarsAnalyzed > k
                PopMeanInit(1, k).Visible = Main.NVarsAnalyzed > k
                PopMeanInit(0, k).Visible = Main.NVarsAnalyzed > k
                SDBetweenPrior(1, k).Visible = Main.NVarsAnalyzed > k
                SDBetweenPrior(0, k).Visible = Main.NVarsAnalyzed > k
                SDBetweenInit(1, k).Visible = Main.NVarsAnalyzed > k
                SDBetweenInit(0, k).Visible = Main.NVarsAnalyzed > k
                ' Main.Test(k) is read only for k below NVarsAnalyzed. Within-SD cells of analyzed
                ' variables follow that variable's IndividualLevelMeans, while unused rows are
                ' hidden outright.
                If Main.NVarsAnalyzed > k Then
                    SDWithinPrior(1, k).Visible = Main.Test(k).IndividualLevelMeans
                    SDWithinPrior(0, k).Visible = Main.Test(k).IndividualLevelMeans
                    SDWithinInit(1, k).Visible = Main.Test(k).IndividualLevelMeans
                    SDWithinInit(0, k).Visible = Main.Test(k).IndividualLevelMeans
                Else
                    SDWithinPrior(1, k).Visible = False
                    SDWithinPrior(0, k).Visible = False
                    SDWithinInit(1, k).Visible = False
                    SDWithinInit(0, k).Visible = False
                End If
                ' At this point detection-limit cells are shown for every analyzed variable. The
                ' prior section below narrows them to variables whose AnyDetectionLimit is True.
                BelowDetectionLimitPrior(1, k).Visible = Main.NVarsAnalyzed > k
                BelowDetectionLimitPrior(0, k).Visible = Main.NVarsAnalyzed > k
                BelowDetectionLimitInit(1, k).Visible = Main.NVarsAnalyzed > k
                BelowDetectionLimitInit(0, k).Visible = Main.NVarsAnalyzed > k
                DetectionLimit(k).Visible = Main.NVarsAnalyzed > k
            Next
        End If

        ' Assign variable names.

        If FirstLoad Or No = ReviewLogOrNot Then
            For k = 0 To 9
                ' IIf is a function, so both branches are evaluated before the choice is made; the
                ' result is NamedVar(k) for analyzed rows and empty text otherwise.
                lblTestname(k).Text = IIf(Main.NVarsAnalyzed > k, Main.NamedVar(k), String.Empty)
                lblTestname(k).Visible = Main.NVarsAnalyzed > k
                lblExposed(k).Visible = Main.NVarsAnalyzed > k
                lblUnexposed(k).Visible = Main.NVarsAnalyzed > k
            Next
        End If

        ' Assign the prior distribution parameters to the array of labels.

        If FirstLoad Or No = ReviewPriorDistrn Then
            ' Only analyzed variables are refreshed; rows past NVarsAnalyzed were hidden on the
            ' first load and stay hidden. The inner loop fills group 1 (exposed) and group 0
            ' (unexposed).
            For k = 0 To Main.NVarsAnalyzed - 1
                For i = 0 To 1
                    ' Shows the population-mean prior as N(mean, sd). With ProblemReviewalNDigits
                    ' = 2, popmean 2.345678 and popsd 1 read "N(2.35, 1)".
                    PopMeanPrior(i, k).Text = "N(" & _
                             RoundStr(Main.Test(k).popmean(i)) & ", " & RoundStr(Main.Test(k).popsd(i)) & ")"
                    ' Between-SD priors show the two bounds sdBetween(i, 0) and sdBetween(i, 1) as
                    ' U(lower, upper).
                    SDBetweenPrior(i, k).Text = "U(" & _
                             RoundStr(Main.Test(k).sdBetween(i, 0)) & ", " & RoundStr(Main.Test(k).sdBetween(i, 1)) & ")"
                    ' Within-SD prior text is written only for variables with individual-level
                    ' means; the cells of other variables were hidden on the first load and keep
                    ' whatever text they had.
                    If Main.Test(k).IndividualLevelMeans Then SDWithinPrior(i, k).Text = "U(" & _
                                 RoundStr(Main.Test(k).sdWithin(i, 0)) & ", " & RoundStr(Main.Test(k).sdWithin(i, 1)) & ")"
                Next
                ' For variables with a detection limit, both beta labels are made visible and each
                ' group's p0 prior is shown with parameter names that depend on how it was
                ' defined.
                If Main.Test(k).AnyDetectionLimit Then
                    For i = 0 To 1
                        lblBeta(i, k).Visible = True
                        ' When p0 is defined through moments, theta(0) and theta(1) are labelled m
                        ' and s; otherwise they are labelled a and b. For example, theta = (0.1,
                        ' 0.05) by moments reads "(m=0.1, s=0.05)". varname is reused here as a
                        ' pair of labels.
                        If Main.Test(k).p0(i).DefinedThroughMoments Then
                            varname(0) = "m" : varname(1) = "s"
                        Else
                            varname(0) = "a" : varname(1) = "b"
                        End If
                        BelowDetectionLimitPrior(i, k).Text = "(" & varname(0) & "=" & _
                        RoundStr(Main.Test(k).p0(i).theta(0)) & ", " & varname(1) & "=" & _
                        RoundStr(Main.Test(k).p0(i).theta(1)) & ")"
                    Next
                    lblBeta(1, k).Text = "Beta"
                Else
                    ' Without a detection limit, the exposed beta label carries the message for
                    ' the whole row and the unexposed one is hidden. The exposed label's
                    ' visibility is not changed here.
                    lblBeta(1, k).Text = "No detection limit"
                    lblBeta(0, k).Visible = False
                End If
                ' Visibility is refreshed in this section, not only on the first load, so a prior
                ' edit that adds or removes a detection limit shows or hides that variable's p0
                ' cells and limit sentence on the next load.
                For i = 0 To 1
                    BelowDetectionLimitPrior(i, k).Visible = Main.Test(k).AnyDetectionLimit
                    BelowDetectionLimitInit(i, k).Visible = Main.Test(k).AnyDetectionLimit
                    DetectionLimit(k).Visible = Main.Test(k).AnyDetectionLimit
                Next
            Next
        End If

        ' Assign the initial values for the MCMC iterations. 

        If FirstLoad Or No = ReviewInits Or No = ReviewPriorDistrn Or No = ReviewGroupsWithHigherExpectedValues Then
            ' Refreshed after an initial-value edit, a prior edit or a higher-mean-group edit. The
            ' prevalence initial value sits outside the per-variable loop.
            PrevInit.Text = RoundStr(Main.Prev.init)
            For k = 0 To Main.NVarsAnalyzed - 1
                For i = 0 To 1
                    ' Initial values come from Main.TestInits, whereas priors come from Main.Test.
                    ' The mu, SDBetween, SDWithin and p0 arrays are indexed by group with the same
                    ' 1/0 convention.
                    PopMeanInit(i, k).Text = RoundStr(Main.TestInits(k).mu(i))
                    SDBetweenInit(i, k).Text = RoundStr(Main.TestInits(k).SDBetween(i))
                    ' Within-SD and p0 initial values are written only when that variable uses
                    ' them, matching the cells left visible above.
                    If Main.Test(k).IndividualLevelMeans Then SDWithinInit(i, k).Text = RoundStr(Main.TestInits(k).SDWithin(i))
                    If Main.Test(k).AnyDetectionLimit Then BelowDetectionLimitInit(i, k).Text = RoundStr(Main.TestInits(k).p0(i))
                Next
            Next
        End If

        ' Assign the detection limits, shown as logs when the |
        ' variable is on the log scale but its limit is not. |

        If FirstLoad Or No = ReviewLogOrNot Or No = ReviewPriorDistrn Then
            ' Also rerun after a name edit, because each sentence embeds Main.NamedVar(k).
            For k = 0 To Main.NVarsAnalyzed - 1
                If Main.Test(k).AnyDetectionLimit Then
                    ' varname(0) is reused here as a single string holding the rounded limit.
                    varname(0) = RoundStr(Main.Test(k).DetectionLimit) 'Update detection limit which may have been changed
                    'in one analysis.
                    If Main.Test(k).logScale And Not Main.Test(k).DetectionLimitLogScale Then
                        varname(0) = "log(" & varname(0) & ")"
                    End If
                    ' Produces text such as "Values X <= 0.5 are not detectable" for a variable
                    ' named X.
                    DetectionLimit(k).Text = "Values " + Main.NamedVar(k) + " <= " + varname(0) + " are not detectable"
                End If
            Next
        End If

        ' Assign the prevalence parameters.

        If FirstLoad Or No = ReviewPrevalencePrior Then
            ' Prevalence prior parameters are labelled m and s when defined through moments,
            ' otherwise a and b, mirroring the p0 labels above.
            If Main.Prev.DefinedThroughMoments Then
                PrevPrior.Text = "(m=" & RoundStr(Main.Prev.theta(0)) & _
                                          ", s=" & RoundStr(Main.Prev.theta(1)) & ")"
            Else
                PrevPrior.Text = "(a=" & RoundStr(Main.Prev.theta(0)) & _
                                          ", b=" & RoundStr(Main.Prev.theta(1)) & ")"
            End If
        End If

        ' Show in which group the mean is larger.

        If FirstLoad Or No = ReviewGroupsWithHigherExpectedValues Or No = ReviewPriorDistrn Then
            For k = 0 To Main.NVarsAnalyzed - 1
                ' GroupWithLargerMean = EXPOSED matches first index 1. Only the label of the group
                ' with the larger mean is shown, and it is enabled only when GroupsWithEqualMeans
                ' is True.
                PopMeanFixed = Main.Test(k).GroupWithLargerMean = EXPOSED
                ' Exactly one label of the pair is visible. With EXPOSED and GroupsWithEqualMeans
                ' False, the exposed label shows but is disabled; with GroupsWithEqualMeans True
                ' it is shown enabled.
                HigherMeanIn(1, k).Visible = PopMeanFixed
                HigherMeanIn(0, k).Visible = Not PopMeanFixed
                HigherMeanIn(0, k).Enabled = Not PopMeanFixed And Main.Test(k).GroupsWithEqualMeans
                HigherMeanIn(1, k).Enabled = PopMeanFixed And Main.Test(k).GroupsWithEqualMeans
            Next
        End If

        ' List the data files and shrink the dialog to the |
        ' number of variables analyzed.

        If FirstLoad Then
            ' j is the index of the last file found, starting at -1 for none. A non-zero Length
            ' converts to True, so only non-empty paths are listed. With only exposed and
            ' unclassified files, j ends at 1: df0 shows "Exposed", df1 shows "Unclassified", and
            ' df2 keeps its designer text.
            j = -1
            If Main.InputDataFile(1).Length Then j = j + 1 : datafilename(j) = "Exposed" : datafilepath(j) = Main.InputDataFile(1)
            If Main.InputDataFile(0).Length Then j = j + 1 : datafilename(j) = "Unexposed" : datafilepath(j) = Main.InputDataFile(0)
            If Main.InputDataFile(2).Length Then j = j + 1 : datafilename(j) = "Unclassified" : datafilepath(j) = Main.InputDataFile(2)
            ' In a single-line If, every colon-separated statement belongs to the Then part, so
            ' both the name and the path are set only when that slot was filled.
            If j >= 0 Then df0.Text = datafilename(0) : dflnk0.Text = datafilepath(0)
            If j >= 1 Then df1.Text = datafilename(1) : dflnk1.Text = datafilepath(1)
            If j >= 2 Then df2.Text = datafilename(2) : dflnk2.Text = datafilepath(2)

            ' The form is laid out for ten rows of 56 pixels each. Separators are resized to 56
            ' per analyzed variable plus 8, so 3 variables give height 176.
            sepVBar0.Size = New System.Drawing.Size(4, 56 * Main.NVarsAnalyzed + 8)
            sepVBar1.Size = New System.Drawing.Size(4, 56 * Main.NVarsAnalyzed + 8)
            sepVBarSDWithin.Size = New System.Drawing.Size(4, 56 * Main.NVarsAnalyzed + 8)
            sepVBar3.Size = New System.Drawing.Size(4, 56 * Main.NVarsAnalyzed + 8)
            ' Controls below the grid move up by 56 for each unused row; with 3 variables they
            ' rise 56 * 7 = 392 pixels.
            ok.Location = New System.Drawing.Point(ok.Location.X, ok.Location.Y - 56 * (10 - Main.NVarsAnalyzed))
            lblSymbol4SDExplanation.Location = New System.Drawing.Point( _
                lblSymbol4SDExplanation.Location.X, lblSymbol4SDExplanation.Location.Y - 56 * (10 - Main.NVarsAnalyzed))
            lblSD4VariablesWithGlobalMean.Location = New System.Drawing.Point( _
                lblSD4VariablesWithGlobalMean.Location.X, lblSD4VariablesWithGlobalMean.Location.Y - 56 * (10 - Main.NVarsAnalyzed))
            ArrowPanel.Location = New System.Drawing.Point(ArrowPanel.Location.X, ArrowPanel.Location.Y - 56 * (10 - Main.NVarsAnalyzed))
            ' The panel and the form shrink by the same amount as the controls moved, so no empty
            ' band is left below the OK button.
            mainPanel.Size = New System.Drawing.Size( _
                mainPanel.Size.Width, mainPanel.Size.Height - 56 * (10 - Main.NVarsAnalyzed))
            Size = New System.Drawing.Size(Size.Width, Size.Height - 56 * (10 - Main.NVarsAnalyzed))
            ' Cleared last, so every first-load-only block above runs exactly once and later loads
            ' repaint only the sections picked by No.
            FirstLoad = False
        End If
    End Sub

    ''' <summary>
    ''' Asks the caller to edit variable names (No = ReviewLogOrNot). TestNo is not set here, so it
    ''' keeps its previous value. Setting DialogResult closes the modal dialog.
    ''' </summary>
    Private Sub testnames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testname7.Click, testname6.Click, testname5.Click, testname4.Click, testname3.Click, testname2.Click, testname1.Click, testname0.Click, testname9.Click, testname8.Click
        ' The caller reads No and reopens the dialog after its edit; the Load handler then
        ' refreshes the name-related sections.
        No = ReviewLogOrNot
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Any prior, beta or detection-limit cell of variable 0 asks for a prior edit
    ''' (No = ReviewPriorDistrn) of that variable. The caller reads No and TestNo after the dialog
    ''' closes.
    ''' </summary>
    Private Sub PopMeanPrior0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU0.Click, PopMeanPriorE0.Click, SDBetweenPriorU0.Click, SDBetweenPriorE0.Click, SDWithinPriorU0.Click, SDWithinPriorE0.Click, BelowDetectionLimitPriorU0.Click, BelowDetectionLimitPriorE0.Click, betaU0.Click, betaE0.Click, DetectionLimit0.Click
        ' DialogResult is set after No and TestNo so both are in place when the modal dialog
        ' returns to the caller.
        No = ReviewPriorDistrn
        TestNo = 0
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Same as the variable 0 prior handler, with TestNo = 1. Each variable's prior, beta and
    ''' detection-limit cells share one handler.
    ''' </summary>
    Private Sub PopMeanPrior1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU1.Click, PopMeanPriorE1.Click, SDBetweenPriorU1.Click, SDBetweenPriorE1.Click, SDWithinPriorU1.Click, SDWithinPriorE1.Click, BelowDetectionLimitPriorU1.Click, BelowDetectionLimitPriorE1.Click, betaU1.Click, betaE1.Click, DetectionLimit1.Click
        No = ReviewPriorDistrn
        TestNo = 1
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 2.
    ''' </summary>
    Private Sub PopMeanPrior2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU2.Click, PopMeanPriorE2.Click, SDBetweenPriorU2.Click, SDBetweenPriorE2.Click, SDWithinPriorU2.Click, SDWithinPriorE2.Click, BelowDetectionLimitPriorU2.Click, BelowDetectionLimitPriorE2.Click, betaE2.Click, betaU2.Click, DetectionLimit2.Click
        No = ReviewPriorDistrn
        TestNo = 2
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 3.
    ''' </summary>
    Private Sub PopMeanPrior3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU3.Click, PopMeanPriorE3.Click, SDBetweenPriorU3.Click, SDBetweenPriorE3.Click, SDWithinPriorU3.Click, SDWithinPriorE3.Click, BelowDetectionLimitPriorU3.Click, BelowDetectionLimitPriorE3.Click, betaE3.Click, betaU3.Click, DetectionLimit3.Click
        No = ReviewPriorDistrn
        TestNo = 3
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 4.
    ''' </summary>
    Private Sub PopMeanPrior4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU4.Click, PopMeanPriorE4.Click, SDBetweenPriorU4.Click, SDBetweenPriorE4.Click, SDWithinPriorU4.Click, SDWithinPriorE4.Click, BelowDetectionLimitPriorU4.Click, BelowDetectionLimitPriorE4.Click, betaE4.Click, betaU4.Click, DetectionLimit4.Click
        No = ReviewPriorDistrn
        TestNo = 4
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 5.
    ''' </summary>
    Private Sub PopMeanPrior5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU5.Click, PopMeanPriorE5.Click, SDBetweenPriorU5.Click, SDBetweenPriorE5.Click, SDWithinPriorU5.Click, SDWithinPriorE5.Click, BelowDetectionLimitPriorU5.Click, BelowDetectionLimitPriorE5.Click, betaE5.Click, betaU5.Click, DetectionLimit5.Click
        No = ReviewPriorDistrn
        TestNo = 5
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 6.
    ''' </summary>
    Private Sub PopMeanPrior6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU6.Click, PopMeanPriorE6.Click, SDBetweenPriorU6.Click, SDBetweenPriorE6.Click, SDWithinPriorU6.Click, SDWithinPriorE6.Click, BelowDetectionLimitPriorU6.Click, BelowDetectionLimitPriorE6.Click, betaE6.Click, betaU6.Click, DetectionLimit6.Click
        No = ReviewPriorDistrn
        TestNo = 6
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 7.
    ''' </summary>
    Private Sub PopMeanPrior7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU7.Click, PopMeanPriorE7.Click, SDBetweenPriorU7.Click, SDBetweenPriorE7.Click, SDWithinPriorU7.Click, SDWithinPriorE7.Click, BelowDetectionLimitPriorU7.Click, BelowDetectionLimitPriorE7.Click, betaE7.Click, betaU7.Click, DetectionLimit7.Click
        No = ReviewPriorDistrn
        TestNo = 7
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 8.
    ''' </summary>
    Private Sub PopMeanPrior8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU8.Click, PopMeanPriorE8.Click, SDBetweenPriorU8.Click, SDBetweenPriorE8.Click, SDWithinPriorU8.Click, SDWithinPriorE8.Click, BelowDetectionLimitPriorU8.Click, BelowDetectionLimitPriorE8.Click, betaU8.Click, betaE8.Click, DetectionLimit8.Click
        No = ReviewPriorDistrn
        TestNo = 8
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Prior handler for variable 9, the last of the ten designed rows.
    ''' </summary>
    Private Sub PopMeanPrior9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanPriorU9.Click, PopMeanPriorE9.Click, SDBetweenPriorU9.Click, SDBetweenPriorE9.Click, SDWithinPriorU9.Click, SDWithinPriorE9.Click, BelowDetectionLimitPriorU9.Click, BelowDetectionLimitPriorE9.Click, betaU9.Click, betaE9.Click, DetectionLimit9.Click
        No = ReviewPriorDistrn
        TestNo = 9
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value cells of variable 0 ask for an initial-value edit (No = ReviewInits). The
    ''' prevalence initial value shares this handler and so reports TestNo = 0.
    ''' </summary>
    Private Sub PopMeanInit0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU0.Click, PopMeanInitE0.Click, SDBetweenInitU0.Click, SDBetweenInitE0.Click, SDWithinInitU0.Click, SDWithinInitE0.Click, BelowDetectionLimitInitU0.Click, BelowDetectionLimitInitE0.Click, PrevInit.Click
        No = ReviewInits
        TestNo = 0
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Same as the variable 0 initial-value handler, with TestNo = 1. Only the variable 0 handler
    ''' also receives the prevalence cell.
    ''' </summary>
    Private Sub PopMeanInit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU1.Click, PopMeanInitE1.Click, SDBetweenInitU1.Click, SDBetweenInitE1.Click, SDWithinInitU1.Click, SDWithinInitE1.Click, BelowDetectionLimitInitU1.Click, BelowDetectionLimitInitE1.Click
        No = ReviewInits
        TestNo = 1
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 2.
    ''' </summary>
    Private Sub PopMeanInit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU2.Click, PopMeanInitE2.Click, SDBetweenInitU2.Click, SDBetweenInitE2.Click, SDWithinInitU2.Click, SDWithinInitE2.Click, BelowDetectionLimitInitU2.Click, BelowDetectionLimitInitE2.Click
        No = ReviewInits
        TestNo = 2
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 3.
    ''' </summary>
    Private Sub PopMeanInit3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU3.Click, PopMeanInitE3.Click, SDBetweenInitU3.Click, SDBetweenInitE3.Click, SDWithinInitU3.Click, SDWithinInitE3.Click, BelowDetectionLimitInitU3.Click, BelowDetectionLimitInitE3.Click
        No = ReviewInits
        TestNo = 3
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 4.
    ''' </summary>
    Private Sub PopMeanInit4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU4.Click, PopMeanInitE4.Click, SDBetweenInitU4.Click, SDBetweenInitE4.Click, SDWithinInitE4.Click, SDWithinInitU4.Click, BelowDetectionLimitInitU4.Click, BelowDetectionLimitInitE4.Click
        No = ReviewInits
        TestNo = 4
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 5.
    ''' </summary>
    Private Sub PopMeanInit5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU5.Click, PopMeanInitE5.Click, SDBetweenInitU5.Click, SDBetweenInitE5.Click, SDWithinInitE5.Click, SDWithinInitU5.Click, BelowDetectionLimitInitU5.Click, BelowDetectionLimitInitE5.Click
        No = ReviewInits
        TestNo = 5
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 6.
    ''' </summary>
    Private Sub PopMeanInit6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU6.Click, PopMeanInitE6.Click, SDBetweenInitU6.Click, SDBetweenInitE6.Click, SDWithinInitE6.Click, SDWithinInitU6.Click, BelowDetectionLimitInitU6.Click, BelowDetectionLimitInitE6.Click
        No = ReviewInits
        TestNo = 6
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 7.
    ''' </summary>
    Private Sub PopMeanInit7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU7.Click, PopMeanInitE7.Click, SDBetweenInitU7.Click, SDBetweenInitE7.Click, SDWithinInitE7.Click, SDWithinInitU7.Click, BelowDetectionLimitInitU7.Click, BelowDetectionLimitInitE7.Click
        No = ReviewInits
        TestNo = 7
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 8.
    ''' </summary>
    Private Sub PopMeanInit8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU8.Click, PopMeanInitE8.Click, SDBetweenInitU8.Click, SDBetweenInitE8.Click, SDWithinInitE8.Click, SDWithinInitU8.Click, BelowDetectionLimitInitU8.Click, BelowDetectionLimitInitE8.Click
        No = ReviewInits
        TestNo = 8
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Initial-value handler for variable 9.
    ''' </summary>
    Private Sub PopMeanInit9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMeanInitU9.Click, PopMeanInitE9.Click, SDBetweenInitE9.Click, SDWithinInitE9.Click, SDWithinInitU9.Click, BelowDetectionLimitInitU9.Click, BelowDetectionLimitInitE9.Click, SDBetweenInitU9.Click
        No = ReviewInits
        TestNo = 9
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Callers pass numbers that are converted to String on the way in. CDbl parses the text with
    ''' the current culture and raises an InvalidCastException on non-numeric text.
    ''' </summary>
    Private Function RoundStr(ByVal x As String) As String
        ' Round up a string.

        Dim val As Double

        val = CDbl(x)
        ' Math.Round rounds to ProblemReviewalNDigits decimals with round-half-to-even by default;
        ' the Double is converted back to String when returned. For example, "3.14159" with 3
        ' digits gives "3.142", and 2.5 with 0 digits gives 2.
        RoundStr = Math.Round(val, ProblemReviewalNDigits)
    End Function
    ''' <summary>
    ''' The link text holds the file path set during the first load, so the link opens whichever
    ''' file was packed into slot 0.
    ''' </summary>
    Private Sub dflnk0_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles dflnk0.LinkClicked

        ' Opens the file with the program associated with it.
        OpenWithDefaultProgram(dflnk0.Text)
    End Sub
    Private Sub dflnk1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles dflnk1.LinkClicked

        ' Opens the file packed into slot 1, which is the second file found in the order exposed,
        ' unexposed, unclassified.
        OpenWithDefaultProgram(dflnk1.Text)
    End Sub

End Class
