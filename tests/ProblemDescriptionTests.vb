''' <summary>
''' Mode 1: the problem description, step by step, as the R package starts it.
''' </summary>
Public Class ProblemDescriptionTests

    ''' <summary>
    ''' Each test gets fresh input files; the exposed file writes its header differently, with a
    ''' quoted ID and a capital Benzene, and the answer files below record Benzene as spelled here.
    ''' </summary>
    Public Sub New()
        NewWorkDir()
        File.WriteAllText(InWork("unclassified.csv"), "id,benzene,toluene" & vbLf & "1,0.8,2.1" & vbLf)
        File.WriteAllText(InWork("unexposed.csv"), "id,benzene,toluene" & vbLf & "2,0.2,1.1" & vbLf)
        File.WriteAllText(InWork("exposed.csv"), """ID"",Benzene,toluene" & vbLf & "3,1.9,3.5" & vbLf)
        ' One earlier prevalence prior, whose last two values, 0.5 and 0.1, are what the moments
        ' dialog shows when that prior is chosen.
        File.WriteAllLines(InWork("scales.txt"), {"Previous prevalence priors", "1", "Pilot study prevalence", "True", "0.5", "0.1"})
        File.WriteAllLines(InWork("priors.txt"), {"Previous priors", "1", "Benzene pilot prior", "True", "0.1", "False",
            "False", "1", "9", "False", "1", "9", "benzene" & vbTab & "log(benzene)",
            "0", "2", "0", "1", "0", "1", "1", "2", "0", "1", "0", "1"})
        ' The changelog holds no version marker, so no newer version is offered; the runs here
        ' script no offer dialog and would stall if one opened.
        File.WriteAllText(InWork("changelog.html"), "<html>no version here</html>")
    End Sub

    Private Function ProblemArgs() As String()
        ' logscales.txt is never written here; 6000 is the burn-in that the answer file keeps
        ' unless the Gibbs step changes it.
        Return Args(1, InWork("scales.txt"), InWork("priors.txt"), InWork("logscales.txt"), "2", "6000", "30000")
    End Function

    ''' <summary>
    ''' Filled by the Moments2Parms scripts on the program's thread and read after RunProgram has
    ''' joined that thread.
    ''' </summary>
    Private PrevalenceMoments, PriorMoments As String()

    ''' <summary>
    ''' Queues the entries of every step up to the review: two variables, benzene on the log scale
    ''' with the earlier prior, toluene with higher means expected in the exposed group.
    ''' </summary>
    Private Sub ScriptStepsToReview()
        ' Each OnShow call appends to that form's queue, so actions that a test queues later for
        ' the same form run on its later showings.
        OnShow(Main.Welcome, Sub() Main.Welcome.start.PerformClick())
        OnShow(Main.InputDataFiles,
            Sub()
                With Main.InputDataFiles
                    ' The name is set before the button is pressed because the driver's timer
                    ' accepts the open dialog with whatever name it holds.
                    .OpenFileDialog1.FileName = InWork("unclassified.csv")
                    .Browse2InputDataFileUnclassified.PerformClick()
                    .OpenFileDialog1.FileName = InWork("unexposed.csv")
                    .Browse2InputDataFileUnexposed.PerformClick()
                    .OpenFileDialog1.FileName = InWork("exposed.csv")
                    .Browse2InputDataFileExposed.PerformClick()
                    .start.PerformClick()
                End With
            End Sub)
        OnShow(Main.Vars2Include,
            Sub()
                With Main.Vars2Include
                    ' ID is found by name because its position is not fixed; the two items
                    ' selected next become the two variables, which the answer file records as
                    ' Benzene and toluene.
                    .lbVariablesList.SetSelected(.lbVariablesList.Items.IndexOf("ID"), True)
                    .btnIDVariable.PerformClick()
                    .lbVariablesList.SetSelected(0, True)
                    .lbVariablesList.SetSelected(1, True)
                    .btnXVariable.PerformClick()
                    .btnNext.PerformClick()
                End With
            End Sub)
        OnShow(Main.LogOrNot,
            Sub()
                With Main.LogOrNot
                    ' Benzene goes on the log scale with individual means, and toluene stays on
                    ' the original scale with a global mean; the two True/False columns of each
                    ' variable's answer line record these choices.
                    .log0.Checked = True : .rbIndividualMeans0.Checked = True
                    .orig1.Checked = True : .rbGlobalMean1.Checked = True
                    .Button1.PerformClick()
                End With
            End Sub)
        OnShow(Main.Prevalence,
            Sub()
                ' Converting the chosen prior's moments opens the first Moments2Parms dialog
                ' scripted below, which changes the mean to 0.2.
                Main.Prevalence.listboxPrevious.SelectedIndex = 0
                Main.Prevalence.momentstoparms.PerformClick()
                Main.Prevalence.ok.PerformClick()
            End Sub)
        OnShow(Main.PriorDistrns,
            Sub()
                With Main.PriorDistrns
                    .listboxThisTest.SelectedIndex = 0
                    ' This opens the second Moments2Parms dialog, for Benzene's exposed
                    ' below-detection prior.
                    .moments2parmsE.PerformClick()
                    ' testname1 is a label, so it goes through Click, which stops the run unless
                    ' the label is shown and enabled; the entries after it are for toluene.
                    Click(.testname1)
                    .CurrentTestLabel.Text = "Toluene prior"
                    ' The answer file lists these values with the unexposed ones first: 1, 1, 0,
                    ' 2, then 3, 1, 0, 2.
                    .popmeanE.Text = "3" : .popsdE.Text = "1" : .sdbetweenEL.Text = "0" : .sdbetweenEU.Text = "2"
                    .popmeanU.Text = "1" : .popsdU.Text = "1" : .sdbetweenUL.Text = "0" : .sdbetweenUU.Text = "2"
                    .NoDetectionLimit.Checked = True
                    .ok.PerformClick()
                End With
            End Sub)
        ' The earlier prevalence prior, then the exposed below-detection prior, Beta(1, 9), are
        ' given anew through their moments.
        OnOpen(GetType(Moments2Parms),
            Sub(m2p As Moments2Parms)
                ' The dialog is made anew on each opening, so it is matched by type; its opening
                ' values are kept to check what was carried over from the earlier prior.
                PrevalenceMoments = {m2p.mu.Text, m2p.sigma.Text}
                m2p.mu.Text = "0.2"
                m2p.Ok.PerformClick()
            End Sub,
            Sub(m2p As Moments2Parms)
                PriorMoments = {m2p.mu.Text, m2p.sigma.Text}
                m2p.mu.Text = "0.2" : m2p.sigma.Text = "0.1"
                m2p.Ok.PerformClick()
            End Sub)
        ' Gibbs is accepted as shown, keeping 6000 and 30000 from the arguments.
        OnShow(Main.Gibbs, Sub() Main.Gibbs.ok.PerformClick())
        OnShow(Main.inits,
            Sub()
                With Main.inits
                    ' Starting values for Benzene; the answer file lists the unexposed four (0,
                    ' 0.5, 0.5, 0.2) before the exposed four (1, 0.5, 0.5, 0.2).
                    .popMeanE.Text = "1" : .popMeanU.Text = "0" : .SDBetweenE.Text = "0.5" : .SDBetweenU.Text = "0.5"
                    .SDWithinE.Text = "0.5" : .SDWithinU.Text = "0.5" : .pnullE.Text = "0.2" : .pnullU.Text = "0.2"
                    ' NextTestInits moves on to toluene, where only the means, the between SDs and
                    ' the prevalence start of 0.3 are entered.
                    .NextTestInits.PerformClick()
                    .popMeanE.Text = "3" : .popMeanU.Text = "1" : .SDBetweenE.Text = "1" : .SDBetweenU.Text = "1"
                    .prev.Text = "0.3"
                    .ok.PerformClick()
                End With
            End Sub)
    End Sub

    ''' <summary>
    ''' Both steps run within one showing, so several Enter calls in one action retry a rejected
    ''' entry while the form stays open.
    ''' </summary>
    Private Sub Enter(ByVal box As TextBox, ByVal text As String, ByVal button As Button)
        box.Text = text
        button.PerformClick()
    End Sub

    Private Sub ScriptOutputFile()
        OnShow(Main.outputfile,
            Sub()
                With Main.outputfile
                    ' The name is given without an extension, and the answer file records it as
                    ' results.html.
                    .SaveFileDialog1.FileName = InWork("results")
                    .BrowseOutputDataFile.PerformClick()
                    .nlpp.SelectedIndex = 2
                    .start.PerformClick()
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub DescribedProblemReachesTheAnswerFile()
        Dim args As String() = ProblemArgs()
        ' Setting args(11) to True makes the program ask for another temp folder, and args(12)
        ' becomes the allowed path length, two more than WorkDir's: with a 20-character WorkDir
        ' the limit is 22, the folder named longer gives 27 and is refused, and WorkDir itself
        ' fits.
        args(11) = "True" : args(12) = CStr(WorkDir.Length + 2)
        Directory.CreateDirectory(InWork("longer"))
        RunProgram(args,
            Sub()
                ScriptStepsToReview()
                OnShow(Main.NeedAlternateTempDir,
                    Sub()
                        With Main.NeedAlternateTempDir
                            .FolderBrowserDialog1.SelectedPath = InWork("longer")
                            .Browse.PerformClick()
                            .FolderBrowserDialog1.SelectedPath = WorkDir
                            .Browse.PerformClick()
                            .Ok.PerformClick()
                        End With
                    End Sub)
                OnShow(Main.ProblemReviewal, Sub() Main.ProblemReviewal.ok.PerformClick())
                ScriptOutputFile()
            End Sub)
        ' Only the longer folder is refused, and the folder accepted afterwards becomes the second
        ' answer line.
        Assert.Equal({"Selected directory path (" & InWork("longer") & ") is " & InWork("longer").Length & " characters long, which exceeds allowed length."}, Messages)
        Assert.Equal({"0.5", "0.1"}, PrevalenceMoments)
        ' Beta(1, 9) has mean 1/10 = 0.1 and variance 9/(100·11), so its SD is √(9/11)/10 ≈
        ' 0.0905; the dialog opens on the moments of the earlier prior.
        Assert.Equal({"0.1", CStr(Math.Sqrt(9 / 11) / 10)}, PriorMoments)
        ' The answer begins with the temp-folder choice and the folder, then the output file and
        ' the Gibbs values, then the prevalence prior with its new mean 0.2, the three data files
        ' and each variable's choices.
        Assert.Equal({"True", WorkDir, InWork("results.html"), " 2            40", "6000", "30000",
            "Pilot study prevalence", "True", "0.2", "0.1",
            InWork("unclassified.csv"), "True", InWork("unexposed.csv"), "True", InWork("exposed.csv"), "True", "ID", " 2 ",
            "True          True          Benzene", "Benzene pilot prior", "True", "True", "0.1", "False",
            "True", "0.2", "0.1", "False", "1", "9",
            "0", "2", "0", "1", "0", "1", "1", "2", "0", "1", "0", "1",
            "False         False         toluene", "Toluene prior", "True", "False",
            "1", "1", "0", "2", "3", "1", "0", "2",
            "0.3", "0", "0.5", "0.5", "0.2", "1", "0.5", "0.5", "0.2", "1", "1", "3", "1"},
            File.ReadAllLines(InWork("answer.txt")))
    End Sub

    <Fact>
    Public Sub EachReviewChoiceReopensItsStepAndKeepsTheChange()
        Dim askedAgain As Boolean
        RunProgram(ProblemArgs(),
            Sub()
                ScriptStepsToReview()
                With Main.ProblemReviewal
                    ' Setup runs after ResetProgram, so Main.ProblemReviewal is the form this run
                    ' shows; the review reappears after each reopened step and takes its next
                    ' action, while each step's extra showing below follows the first one queued
                    ' by ScriptStepsToReview.
                    OnShow(Main.ProblemReviewal, Sub() Click(.PrevPrior), Sub() Click(.BurnIn), Sub() Click(.testname1),
                        Sub() Click(.PopMeanPriorE1), Sub() Click(.HigherMean1InUnexposed), Sub() Click(.PopMeanInitE0),
                        Sub() .ok.PerformClick())
                End With
                OnShow(Main.Prevalence,
                    Sub()
                        Main.Prevalence.beta.Text = "8"
                        ' An alpha of 0 is refused with the first message and the form stays open;
                        ' 2 is then accepted together with a beta of 8.
                        Enter(Main.Prevalence.alpha, "0", Main.Prevalence.ok)
                        Enter(Main.Prevalence.alpha, "2", Main.Prevalence.ok)
                    End Sub)
                OnShow(Main.Gibbs, Sub() Enter(Main.Gibbs.burnin, "7000", Main.Gibbs.ok))
                OnShow(Main.LogOrNot,
                    Sub()
                        Main.LogOrNot.log1.Checked = True
                        Main.LogOrNot.Button1.PerformClick()
                    End Sub)
                ' Equal prior means for toluene: the group with higher values is asked for.
                OnShow(Main.PriorDistrns, Sub() Enter(Main.PriorDistrns.popmeanE, "1", Main.PriorDistrns.ok))
                OnShow(Main.HigherMeansGroups,
                    Sub()
                        ' Pressing ok with no group chosen gives the second message and leaves the
                        ' dialog shown, which askedAgain records.
                        Main.HigherMeansGroups.ok.PerformClick()
                        askedAgain = Main.HigherMeansGroups.Visible
                        Main.HigherMeansGroups.unexposed1.Checked = True
                        Main.HigherMeansGroups.ok.PerformClick()
                    End Sub,
                    Sub()
                        Main.HigherMeansGroups.exposed1.Checked = True
                        Main.HigherMeansGroups.ok.PerformClick()
                    End Sub)
                ' Initial means against the chosen direction are asked for again.
                With Main.inits
                    ' With the showing from ScriptStepsToReview, inits is shown four times; the
                    ' two rejected values give the third and fourth messages, and 1.5 is the
                    ' Benzene exposed start that the answer keeps.
                    OnShow(Main.inits, Sub() Enter(.popMeanE, "0.5", .ok), Sub() Enter(.popMeanE, "2", .ok), Sub() Enter(.popMeanE, "1.5", .ok))
                End With
                ScriptOutputFile()
            End Sub)
        Assert.True(askedAgain)
        ' Any showing beyond the queued actions would have stopped the run and failed
        ' Assert.Empty(Unscripted) in RunProgram.
        Assert.Equal(4, Messages.Count)
        Assert.Equal("Both parameters must be numeric (and positive).", Messages(0))
        Assert.Equal("Please indicate the group with higher expected values for each variable.", Messages(1))
        Assert.StartsWith("You entered a greater initial value in Exposed population", Messages(2))
        Assert.StartsWith("You entered a smaller initial value in Exposed population", Messages(3))
        ' Against the first test: no temp-folder lines, a burn-in of 7000, prevalence 2 and 8,
        ' toluene on the log scale, equal toluene prior means of 1, and a Benzene exposed start of
        ' 1.5.
        Assert.Equal({"False", InWork("results.html"), " 2            40", "7000", "30000",
            "Pilot study prevalence", "False", "2", "8",
            InWork("unclassified.csv"), "True", InWork("unexposed.csv"), "True", InWork("exposed.csv"), "True", "ID", " 2 ",
            "True          True          Benzene", "Benzene pilot prior", "True", "True", "0.1", "False",
            "True", "0.2", "0.1", "False", "1", "9",
            "0", "2", "0", "1", "0", "1", "1", "2", "0", "1", "0", "1",
            "True          False         toluene", "Toluene prior", "True", "False",
            "1", "1", "0", "2", "1", "1", "0", "2",
            "0.3", "0", "0.5", "0.5", "0.2", "1.5", "0.5", "0.5", "0.2", "1", "1", "2", "1"},
            File.ReadAllLines(InWork("answer.txt")))
    End Sub

    <Fact>
    Public Sub ClosingAStepAsksWhetherToEndTheSession()
        Dim answers As New List(Of DialogResult)
        RunProgram(ProblemArgs(),
            Sub()
                ' The first Warning answer, Retry, shows Welcome again, so the second Close brings
                ' up a second Warning.
                OnShow(Main.Welcome, Sub() Main.Welcome.Close(), Sub() Main.Welcome.Close())
                OnShow(Main.Warning,
                    Sub()
                        Main.Warning.Back.PerformClick()
                        answers.Add(Main.Warning.DialogResult)
                    End Sub,
                    Sub()
                        Main.Warning.EndSession.PerformClick()
                        answers.Add(Main.Warning.DialogResult)
                        ' The run is stopped after Cancel so that no End statement reached
                        ' afterwards ends the test host.
                        StopRun()
                    End Sub)
            End Sub)
        Assert.Equal({DialogResult.Retry, DialogResult.Cancel}, answers.ToArray())
    End Sub

    <Fact>
    Public Sub NewerVersionIsOfferedUntilTheUserDeclinesIt()
        ' A changelog marker naming 1.10, which differs from the 1.0 argument, makes the program
        ' offer a newer version.
        File.WriteAllText(InWork("changelog.html"), "<html><!-- Current version: 1.10 --></html>")
        Dim offered As String = Nothing, exitAnswer As DialogResult
        ' All three runs share this test's WorkDir, so the donotask.txt written in the second run
        ' is read by the third.
        RunProgram(ProblemArgs(),
            Sub() OnShow(Main.NewVersionAvailable,
                Sub()
                    ' Closing the offer sets Abort, and the run is stopped here.
                    Main.NewVersionAvailable.btnClose.PerformClick()
                    exitAnswer = Main.NewVersionAvailable.DialogResult
                    StopRun()
                End Sub))
        RunProgram(ProblemArgs(),
            Sub()
                OnShow(Main.NewVersionAvailable,
                    Sub()
                        offered = Main.NewVersionAvailable.lblVersion.Text
                        ' Ignoring this version writes 1.10 to donotask.txt, the sixth argument,
                        ' and the session goes on to Welcome.
                        Main.NewVersionAvailable.IgnoreThisVersion.Checked = True
                        Main.NewVersionAvailable.Ignore4TheMoment.PerformClick()
                    End Sub)
                OnShow(Main.Welcome, AddressOf StopRun)
            End Sub)
        ' No offer is scripted here, so the run reaches Welcome only if the offer is skipped; an
        ' offer left open would stall until the two-minute limit.
        RunProgram(ProblemArgs(), Sub() OnShow(Main.Welcome, AddressOf StopRun))
        Assert.Equal(DialogResult.Abort, exitAnswer)
        Assert.Equal("Version 1.10 of Pkg", offered)
        Assert.Equal({"1.10"}, File.ReadAllLines(InWork("donotask.txt")))
    End Sub

End Class
