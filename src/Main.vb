' Runs an interview made of modal dialogs, launched by another program that passes its settings as
' positional command-line arguments, and hands the answers back through a plain text file. The
' action code in the arguments picks the mode: most modes show one dialog or a short series, then
' either write a small result file or end the process. The problem-description mode walks through
' about a dozen dialogs, then a review loop, then writes one long file. All dialogs read and write
' the module-level variables declared here, so order matters: sizes from the arguments, then
' InitializeArrays, then the dialogs, then the file. Numbers move between the locale's decimal
' separator and the period used in files through DecimalStr, and any refusal that the user
' confirms goes through Cancel, which writes a marker and ends the program.
Imports System.Text

Module Main
	Public Const DistrnSepChar = ", "
    Public Const ProblemReviewalNDigits = 4
    ''' <summary>
    ''' Review choices returned in ProblemReviewal.No, which main compares against them.
    ''' </summary>
    Public Const ReviewLogOrNot As Integer = 1
    Public Const ReviewPriorDistrn As Integer = 2
    Public Const ReviewInits As Integer = 3
    Public Const ReviewGibbs As Integer = 4
    Public Const ReviewPrevalencePrior As Integer = 5
    Public Const ReviewGroupsWithHigherExpectedValues As Integer = 6
    Public AnalyzedVar As String()
    ''' <summary>
    ''' Built in main from AnalyzedVar as the lower-cased name, or as "log(name)" when a log scale
    ''' was chosen. It is compared, case-sensitively, with the column labels in the previous-priors
    ''' file.
    ''' </summary>
    Public NamedVar As String()
    ''' <summary>
    ''' Number of distinct lower-cased column names found across the headers of all input data
    ''' files. It also sets how many entries varname gets.
    ''' </summary>
    Public NVars As Integer = 0
    ''' <summary>
    ''' Bounds every per-variable loop over Test, TmpTest, TestInits and NamedVar. It must be set by
    ''' the time the Vars2Include dialog is accepted, and it must not exceed Max.ntests + 1, the
    ''' size of those arrays.
    ''' </summary>
    Public NVarsAnalyzed As Integer
    Public IDVar As String
    Public AnyIDVar As Boolean
    Public lcIDVar As String
    ''' <summary>
    ''' Count read from the second line of the previous-priors file. It tells main how many prior
    ''' blocks to parse.
    ''' </summary>
    Public NPreviousPriors As Integer = 0
    Public PreviousScalesFile As String
    ''' <summary>
    ''' Evaluated once when the module loads: the current culture formats 0.1 as text, and a comma
    ''' in the result means the locale writes decimals with a comma. DecimalStr,
    ''' ForbiddenDecimalCharacter and the input messages all branch on this flag.
    ''' </summary>
    Public ItalianStyle As Boolean = CStr(0.1).IndexOf(",") >= 0
    ''' <summary>
    ''' Holds the numeric codes that the caller's mode argument is compared against. The values are
    ''' filled in by InitializeActionCodes, not by declaration.
    ''' </summary>
    Structure ActionStructure
        Dim getProblemDescription, promptErrorMsg, setPaths, viewOutputfiles As Integer
        Dim WBImmortalityKey As Integer
    End Structure
    ''' <summary>
    ''' DoNotAskMeAgain is the path of a file listing web versions the user declined. VB is the
    ''' result file that main or Cancel writes for the caller.
    ''' </summary>
    Structure OutfileStructure
        Dim DoNotAskMeAgain, paths2use, VB As String
    End Structure
    ''' <summary>
    ''' Upper bounds read from the arguments. Arrays are dimensioned with these as their highest
    ''' index, so each holds one more entry than the number given.
    ''' </summary>
    Structure MaxStructure
        Dim nprevious, nscales, ntests As Integer
    End Structure
    Structure PkgStructure
        Dim Name, CurrentVersion, webpage, ChangeLog As String
    End Structure
    ''' <summary>
    ''' theta holds two prior parameters as text: mean and standard deviation when
    ''' DefinedThroughMoments is True, otherwise the alpha and beta values typed into the Prevalence
    ''' dialog.
    ''' </summary>
    Structure PrevalenceStructure
        Dim theta As String()
        Dim label As String
        Dim DefinedThroughMoments As Boolean
        Dim init As String
    End Structure
    ''' <summary>
    ''' Numeric form used in Test. Its theta is indexed by LowerLimit and UpperLimit when written
    ''' out.
    ''' </summary>
    Structure pNullStructure
        Dim DefinedThroughMoments As Boolean
        Dim theta As Double()
    End Structure
    Structure pNullStringStructure
        Dim DefinedThroughMoments As Boolean
        Dim theta As String()
    End Structure
    ''' <summary>
    ''' One entry per analyzed variable. popmean, popsd and p0 are indexed by group (UNEXPOSED = 0,
    ''' EXPOSED = 1). The two-dimensional sd arrays take the group first and LowerLimit or
    ''' UpperLimit second. GroupWithLargerMean is compared against UNKNOWN and EXPOSED.
    ''' </summary>
    Structure TestStructure
        Dim popmean, popsd As Double()
        Dim sdBetween, sdWithin As Double(,)
        Dim DetectionLimit As Double
        Dim DetectionLimitLogScale As Boolean
        Dim p0 As pNullStructure()
        Dim AnyDetectionLimit As Boolean
        Dim logScale As Boolean
        Dim Label As String
        Dim GroupWithLargerMean As Integer
        Dim GroupsWithEqualMeans As Boolean
        Dim IndividualLevelMeans As Boolean
    End Structure
    ''' <summary>
    ''' Text twin of TestStructure. TmpTest uses it for values being edited, and PreviousPrior uses
    ''' it for values read back from the priors file.
    ''' </summary>
    Structure TestStructureString
        Dim popmean, popsd As String()
        Dim sdBetween, sdWithin As String(,)
        Dim DetectionLimit As String
        Dim DetectionLimitLogScale As Boolean
        Dim p0 As pNullStringStructure()
        Dim AnyDetectionLimit As Boolean
        Dim Label As String
        Dim GroupWithLargerMean As Integer
        Dim GroupsWithEqualMeans As Boolean
    End Structure
    ''' <summary>
    ''' lmax is the argument value minus one, and location is the directory picked in its dialog.
    ''' The location is written to the result file only when needed is True and the location is
    ''' non-empty.
    ''' </summary>
    Structure AltTempDirStructure
        Dim lmax As Integer
        Dim location As String
        Dim needed As Boolean
    End Structure
    ''' <summary>
    ''' Initial values per group, kept as text. IncorrectDirectionInPopulationsMeansInits parses mu
    ''' with CDbl, so those entries must be numeric once that check runs.
    ''' </summary>
    Structure InitsStructure
        Dim mu, SDBetween, SDWithin As String()
        Dim p0 As String()
    End Structure
    Public Action As ActionStructure
    Public Outfile As OutfileStructure
    Public Max As MaxStructure
    Public Pkg As PkgStructure
    Public TestInits As InitsStructure()
    Public AltTempDir As AltTempDirStructure

    Public PreviousPrevalence As PrevalenceStructure()
    Public PreviousPrior As TestStructureString()
    ''' <summary>
    ''' Entry (j, k) becomes True when the column-label row of previous prior j names analyzed
    ''' variable k, matched through NamedVar.
    ''' </summary>
    Public PreviousPriorUsedForTest(,) As Boolean
    Public Prev As PrevalenceStructure
    Public Test As TestStructure()
    Public TmpTest As TestStructureString()
    ' Main Arrays
    Public varname As String()        ' Stands for var available for analysis

    ' Strings common to several forms
    Public InstructionsManual As String
    Public AnyCommaInNumericEntryMsg, AnyCommaInNumericEntryMsg4Integers As String
    Public InstallManual As String

    ''' <summary>
    ''' Labels for groups 0 and 1, matching the UNEXPOSED and EXPOSED indices.
    ''' </summary>
    Public Status As String() = New String(1) {}
    Public CWD As String = CurDir()
    Public IDPrefix As String() = New String(2) {}
    ''' <summary>
    ''' Indexed like the group constants below: 0 unexposed, 1 exposed, 2 unclassified. main reset
    ''' all three to empty before the file dialog and fills only those whose files exist.
    ''' </summary>
    Public InputDataFile As String() = New String(2) {}
    Public vboutdata As String() = New String(2) {}   ' One file each
    Public MoreRecentVersionAvailable As Boolean = False
    Public MoreRecentVersion As String
    ''' <summary>
    ''' Taken from the arguments only when no alternate temporary directory is needed. Otherwise
    ''' that argument slot holds a count.
    ''' </summary>
    Public TmpDir As String = String.Empty
    ''' <summary>
    ''' These values double as array indices for the groups. UNKNOWN marks a variable whose
    ''' higher-mean group has not been chosen yet, which makes AskForMoreInfoIfNecessary show its
    ''' dialog.
    ''' </summary>
    Public Const UNKNOWN As Integer = -1
    Public Const UNEXPOSED As Integer = 0
    Public Const EXPOSED As Integer = 1
    Public Const UNCLASSIFIED As Integer = 2
    ''' <summary>
    ''' Index the two-element bound pairs in theta, sdWithin and sdBetween.
    ''' </summary>
    Public Const LowerLimit As Integer = 0, UpperLimit As Integer = 1

    ''' <summary>
    ''' main sets this to True just before the review loop, and that loop repeats while it stays
    ''' True.
    ''' </summary>
    Public RevwgParms As Boolean = False


    ''' <summary>
    ''' Each dialog is created once here and reused. Because a form shown with ShowDialog is hidden,
    ''' not disposed, when it closes, its fields keep their values. That is why main can show a
    ''' dialog again and still read its earlier answers.
    ''' </summary>
    Public DownloadWinBUGSImmortalityKey As DownloadWinBUGSImmortalityKey = New DownloadWinBUGSImmortalityKey()
    Public ErrorMsg As ErrorMsg = New ErrorMsg()
    Public flag As flag = New flag()
    Public Gibbs As gibbs = New gibbs()
    Public HigherMeansGroups As HigherMeansGroups = New HigherMeansGroups()
    Public inits As inits = New inits()
    Public InputDataFiles As InputDataFiles = New InputDataFiles()
    Public LogOrNot As LogOrNot = New LogOrNot()
    Public MonitorSubjects As MonitorSubjects = New MonitorSubjects()
    Public NeedAlternateTempDir As NeedAlternateTempDir = New NeedAlternateTempDir()
    Public NewVersionAvailable As NewVersionAvailable = New NewVersionAvailable()
    Public outputfile As OutputFile = New OutputFile()
    Public Prevalence As Prevalence = New Prevalence()
    Public PriorDistrns As PriorDistrns = New PriorDistrns()
    Public ProblemReviewal As ProblemReviewal = New ProblemReviewal()
    Public SettingPaths As SettingPaths = New SettingPaths()
    Public Vars2Include As Vars2Include = New Vars2Include()
    Public ViewOutputFiles As ViewOutputFiles = New ViewOutputFiles()
    Public Warning As Warning = New Warning()
    Public Welcome As Welcome = New Welcome()

    ' In main I pass various arguments strings to each of the forms
    Public Sub InitializeActionCodes()
        Action.getProblemDescription = 1 : Action.promptErrorMsg = 3 : Action.setPaths = 4
        Action.viewOutputfiles = 7 : Action.WBImmortalityKey = 8
    End Sub

    Sub main(ByVal args As String())
        Dim tmp As String
        Dim mode As Integer, i, k As Integer, j As Integer
        Dim NBurnin, NMonitored As Integer
        Dim scalesfile, priorfile, LineInForm As String
        ' Index of the last argument consumed. Every read increments it first, so the first read
        ' takes args(0) and each later read takes the next slot in a fixed order.
        Dim ip As Integer = -1
        InitializeActionCodes()
        AltTempDir.location = String.Empty
        Outfile.DoNotAskMeAgain = String.Empty
        Outfile.VB = String.Empty
        Status(0) = "Unexposed"
        Status(1) = "Exposed"
        ' Indexed by the group constants UNEXPOSED, EXPOSED and UNCLASSIFIED.
        IDPrefix(1) = "Exposed" : IDPrefix(0) = "Unexposed" : IDPrefix(2) = "Unclassified"
        For i = 0 To 2
            vboutdata(i) = String.Empty
        Next i

        ' With no arguments, mode stays 0. That equals no action code, so main returns without
        ' showing any dialog.
        If args.Length > 0 Then ' We are interested in the action code only if there are arguments passed
            ' Read first all arguments beginning with the name of the package
            ip += 1 : Pkg.Name = args(ip)
            ip += 1 : Pkg.CurrentVersion = args(ip)
            ip += 1 : Pkg.webpage = args(ip)
            ip += 1 : Pkg.ChangeLog = args(ip)
            ip += 1 : InstructionsManual = args(ip)
            ip += 1 : Outfile.DoNotAskMeAgain = args(ip)
            ' Text is converted to Integer implicitly here. Non-numeric text makes the conversion
            ' throw before any dialog appears.
            ip += 1 : Max.nprevious = args(ip)
            ip += 1 : Max.nscales = args(ip)
            ip += 1 : Max.ntests = args(ip)
            ip += 1 : InstallManual = args(ip)
            ' Needs the three Max values read just above. It must run before anything touches
            ' Test, TmpTest, AnalyzedVar, NamedVar or the previous-prior arrays.
            InitializeArrays()

            ip += 1 : Outfile.VB = args(ip)
            ' The text must convert to Boolean, as "True" or "False" does. Otherwise the
            ' assignment throws.
            ip += 1 : AltTempDir.needed = args(ip)
            ip += 1
            ' Slot 12 changes meaning with the flag before it. When an alternate directory is
            ' needed, it is a count stored minus one, so "20" gives lmax 19, and non-numeric text
            ' leaves lmax at 0. Otherwise it is the temporary directory path.
            If AltTempDir.needed Then
                If IsNumeric(args(ip)) Then
                    AltTempDir.lmax = CInt(args(ip)) - 1
                End If
            Else
                TmpDir = args(ip)
            End If
            ' Slot 13 is the action code. Later slots, from 14 on, depend on which mode it
            ' selects.
            ip += 1 : mode = args(ip)
            ' The key dialog and the error-message dialog both end the process as soon as they
            ' close, so nothing after them runs in those modes.
            If mode = Action.WBImmortalityKey Then
                DownloadWinBUGSImmortalityKey.ShowDialog()
                End
            ElseIf mode = Action.promptErrorMsg Then
                ' Slots 14 and 15 are the two file paths shown by the error dialog.
                ip += 1 : ErrorMsg.MainOutputFile.Text = args(ip)
                ip += 1 : ErrorMsg.logfile.Text = args(ip)
                ErrorMsg.ShowDialog()
                End
            ElseIf mode = Action.setPaths Then
                ' Slots 14 and 15 prefill the two path boxes. Once the dialog is accepted, the two
                ' texts are written one per line to the result file.
                ip += 1 : SettingPaths.R.Text = args(ip)
                ip += 1 : SettingPaths.WinBugs.Text = args(ip)
                ' Shared pattern used for every dialog in main: closing without OK brings up
                ' Warning until the user picks Retry or Cancel. Cancel ends the program through
                ' Cancel, and Retry shows the original dialog again.
                Do
                    SettingPaths.ShowDialog()
                    If SettingPaths.DialogResult <> DialogResult.OK Then
                        Do
                            Warning.ShowDialog()
                        Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                        If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                    End If
                Loop Until SettingPaths.DialogResult = DialogResult.OK

                ' File number 1 is used for every file in this module, so each FileOpen must be
                ' matched by FileClose before the next one.
                FileOpen(1, Outfile.VB, OpenMode.Output)
                PrintLine(1, SettingPaths.R.Text)
                PrintLine(1, SettingPaths.WinBugs.Text)
                FileClose(1)
            ElseIf mode = Action.getProblemDescription Then
                ' Slots 14 to 19: previous scales file, previous priors file, a second scales path
                ' kept in PreviousScalesFile, the output list index, burn-in count and monitored
                ' count.
                ip += 1 : scalesfile = args(ip) ' previous scales file
                ip += 1 : priorfile = args(ip)     ' previous priors file
                ip += 1 : PreviousScalesFile = args(ip)
                ip += 1 : outputfile.nlppIndex = args(ip)
                ip += 1 : NBurnin = args(ip) ' burnin
                ip += 1 : NMonitored = args(ip) ' gibbs sampling
                ' The version check runs before any problem dialog. If a newer version is offered
                ' and the user closes that dialog with anything but Ignore, the session is
                ' cancelled.
                Call CheckPackageMoreRecentVersionAvailability(Pkg.Name)
                If MoreRecentVersionAvailable Then
                    NewVersionAvailable.ShowDialog()
                    If NewVersionAvailable.DialogResult <> DialogResult.Ignore Then
                        Cancel(Outfile.VB)
                    End If
                End If
            ElseIf mode = Action.viewOutputfiles Then
                ' Slot 14 is a Boolean flag. Slots 15 to 19 are five file paths, and each label is
                ' filled only if its file exists, so a missing file leaves that label at its
                ' default.
                ip += 1 : ViewOutputFiles.ShowTrap060Panel = args(ip)
                ip += 1 : tmp = args(ip)
                If IO.File.Exists(tmp) Then ViewOutputFiles.lblMainOutputFile.Text = tmp
                ip += 1 : tmp = args(ip)
                If IO.File.Exists(tmp) Then ViewOutputFiles.HtmlDataFile.Text = tmp
                ip += 1 : tmp = args(ip)
                If IO.File.Exists(tmp) Then ViewOutputFiles.WinBUGSodc.Text = tmp
                ip += 1 : tmp = args(ip)
                If IO.File.Exists(tmp) Then ViewOutputFiles.WinBUGStxt.Text = tmp
                ip += 1 : tmp = args(ip)
                If IO.File.Exists(tmp) Then ViewOutputFiles.pdf.Text = tmp
            End If
        End If
        ' Reached only when arguments were given and their mode selected the problem description.
        ' Every other mode has already ended, returned to this point, or skips to the viewer
        ' branch below.
        If mode = Action.getProblemDescription Then
            ' The message forbids whichever separator the locale does not use for decimals:
            ' periods for comma locales, commas for period locales.
            If ItalianStyle Then
                AnyCommaInNumericEntryMsg = "To remove ambiguity, we do not allow periods in numeric input." & vbCrLf & _
                                            "Please remove or replace with comma as needed."
                AnyCommaInNumericEntryMsg4Integers = "To remove ambiguity, we do not allow periods in numeric input." & vbCrLf & _
                                            "Please remove."

            Else
                AnyCommaInNumericEntryMsg = "To remove ambiguity, we do not allow commas in numeric input." & vbCrLf & _
                                            "Please remove or replace with decimal point as needed."
                AnyCommaInNumericEntryMsg4Integers = "To remove ambiguity, we do not allow commas in numeric input." & vbCrLf & _
                                            "Please remove."
            End If

            ' Runs from 0 to Max.ntests inclusive, which is valid because InitializeArrays gave
            ' Test and TmpTest Max.ntests + 1 entries. Each variable gets two-group arrays and 2
            ' by 2 bound arrays.
            For i = 0 To Max.ntests
                ' Redimensioning p0 creates structures whose theta arrays are Nothing. That is why
                ' the inner loop must size each theta before anything is stored in it.
                ReDim TmpTest(i).p0(1), Test(i).p0(1)
                ReDim TmpTest(i).popmean(1), TmpTest(i).popsd(1), TmpTest(i).sdBetween(1, 1), TmpTest(i).sdWithin(1, 1)
                ReDim Test(i).popmean(1), Test(i).popsd(1), Test(i).sdBetween(1, 1), Test(i).sdWithin(1, 1)
                For j = 0 To 1
                    ReDim TmpTest(i).p0(j).theta(1), Test(i).p0(j).theta(1)
                Next j
            Next i

            ' Check whether previous problem definition is issued from operating system
            ' If not, it is likely that you are using FinalStat without passing previous scales
            If IO.File.Exists(scalesfile) Then
                ' Load previos problem definition
                For j = 0 To Max.nprevious
                    ' Sizes theta for every possible previous entry, because the count in the file
                    ' is only known after it is opened.
                    ReDim PreviousPrevalence(j).theta(1)
                Next j
                FileOpen(1, scalesfile, OpenMode.Input)
                ' File layout: the first line is skipped and the second gives the count k. Then
                ' come four lines per entry: label, moments flag, and the two parameters. k must
                ' not exceed Max.nprevious + 1. The parameters are converted to the local decimal
                ' separator.
                LineInput(1) : k = LineInput(1)
                For j = 0 To k - 1
                    PreviousPrevalence(j).label = LineInput(1)
                    PreviousPrevalence(j).DefinedThroughMoments = LineInput(1)
                    PreviousPrevalence(j).theta(0) = DecimalStr(LineInput(1))
                    PreviousPrevalence(j).theta(1) = DecimalStr(LineInput(1))
                Next j
                FileClose(1)
            End If
            ' When no scales file exists, k keeps its default of 0, so no previous prevalences are
            ' offered.
            Prevalence.NPrevious = k
            Welcome.version.Text = "version " & Pkg.CurrentVersion
            Do
                Welcome.ShowDialog()
                If Welcome.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until Welcome.DialogResult = DialogResult.OK

            ' Process InputDataFiles
            '  - Identify file names associated with InputDataFile
            '  - Identify variables in each file
            '  - Sort them alphabetically and store them
            InputDataFile(1) = String.Empty : InputDataFile(0) = String.Empty : InputDataFile(2) = String.Empty

            Do
                InputDataFiles.ShowDialog()
                If InputDataFiles.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until InputDataFiles.DialogResult = DialogResult.OK

            ' Maps each lower-cased column name to one display spelling. The maps for the three
            ' files are merged into it in the order unclassified, unexposed, exposed, so a name
            ' found in several files is counted once, and a later file's spelling replaces an
            ' earlier one.
            Dim VarNameTable As Hashtable = New Hashtable()
            If IO.File.Exists(InputDataFiles.InputDataFileUnclassified.Text) Then
                InputDataFile(2) = InputDataFiles.InputDataFileUnclassified.Text
                FileOpen(1, InputDataFile(2), OpenMode.Input)
                ' Only the first line, the header, is read. Data rows are not touched here.
                LineInForm = LineInput(1)
                FileClose(1)
                Dim HeaderVars As String()
                Call CSVHeader2VariableNames(HeaderVars, LineInForm)
                Dim VarHash As Hashtable = New Hashtable()
                For Each variable As String In HeaderVars
                    ' Collapses any run of whitespace to one space before the name is lower-cased
                    ' for use as a key.
                    Dim str = System.Text.RegularExpressions.Regex.Replace(variable, "\s+", " ")
                    Dim lower_str = str.ToLower()
                    ' The test looks among stored spellings, not keys. A header whose lower-case
                    ' form equals a stored spelling is skipped; otherwise the entry under its
                    ' lower-case key is set, replacing any earlier spelling. So "Age" then "AGE"
                    ' keeps "AGE", but "age" then "AGE" keeps "age".
                    If (Not VarHash.ContainsValue(lower_str)) Then
                        VarHash(lower_str) = str
                    End If
                Next
                For Each lowerVar As String In VarHash.Keys
                    VarNameTable(lowerVar) = VarHash(lowerVar)
                Next
            End If
            If IO.File.Exists(InputDataFiles.InputDataFileUnexposed.Text) Then
                InputDataFile(0) = InputDataFiles.InputDataFileUnexposed.Text
                FileOpen(1, InputDataFile(0), OpenMode.Input)
                LineInForm = LineInput(1)
                FileClose(1)
                Dim HeaderVars As String()
                Call CSVHeader2VariableNames(HeaderVars, LineInForm)
                Dim VarHash = New Hashtable
                For Each variable As String In HeaderVars
                    Dim str = System.Text.RegularExpressions.Regex.Replace(variable, "\s+", " ")
                    Dim lower_str = str.ToLower()
                    If Not VarHash.ContainsValue(lower_str) Then
                        VarHash(lower_str) = str
                    End If
                Next
                For Each lowerVar As String In VarHash.Keys
                    VarNameTable(lowerVar) = VarHash(lowerVar)
                Next
            End If
            If IO.File.Exists(InputDataFiles.InputDataFileExposed.Text) Then
                InputDataFile(1) = InputDataFiles.InputDataFileExposed.Text
                FileOpen(1, InputDataFile(1), OpenMode.Input)
                LineInForm = LineInput(1)
                FileClose(1)
                Dim HeaderVars As String()
                Call CSVHeader2VariableNames(HeaderVars, LineInForm)
                Dim VarHash = New Hashtable
                For Each variable As String In HeaderVars
                    Dim str = System.Text.RegularExpressions.Regex.Replace(variable, "\s+", " ")
                    Dim lower_str = str.ToLower()
                    If Not VarHash.ContainsValue(lower_str) Then
                        VarHash(lower_str) = str
                    End If
                Next
                For Each lowerVar As String In VarHash.Keys
                    VarNameTable(lowerVar) = VarHash(lowerVar)
                Next
            End If
            ' When no header names were found, varname keeps whatever it held before. It is sized
            ' only when names exist.
            NVars = VarNameTable.Count
            If NVars > 0 Then
                ReDim varname(NVars - 1)
                ' Keys, which are the lower-case names, are sorted, and varname gets the display
                ' spellings in that order. For keys "weight" and "age" stored as "Weight" and
                ' "Age", varname becomes ("Age", "Weight").
                Dim sortedKeys(NVars - 1) As String
                Dim keyIndex As Integer = 0
                For Each key As String In VarNameTable.Keys
                    sortedKeys(keyIndex) = key
                    keyIndex += 1
                Next
                Array.Sort(sortedKeys)
                keyIndex = 0
                For Each s As String In sortedKeys
                    varname(keyIndex) = VarNameTable(s)
                    keyIndex += 1
                Next
            End If
            Do
                Vars2Include.ShowDialog()
                If Vars2Include.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until Vars2Include.DialogResult = DialogResult.OK

            ' Sized from NVarsAnalyzed, which the variable dialog just set. A count of 0 gives an
            ' empty array, and the loop below then does nothing.
            ReDim TestInits(NVarsAnalyzed - 1)
            ' Clears each analyzed variable's text fields so later dialogs start blank. It relies
            ' on the arrays sized in the loop over Max.ntests above.
            For i = 0 To NVarsAnalyzed - 1
                For j = 0 To 1
                    TmpTest(i).popmean(j) = String.Empty
                    TmpTest(i).popsd(j) = String.Empty
                    TmpTest(i).sdWithin(j, 0) = String.Empty
                    TmpTest(i).sdWithin(j, 1) = String.Empty
                    TmpTest(i).sdBetween(j, 0) = String.Empty
                    TmpTest(i).sdBetween(j, 1) = String.Empty
                Next j
                ' New variables start out assuming a detection limit exists, on the linear scale,
                ' with group means that may differ.
                TmpTest(i).AnyDetectionLimit = True
                TmpTest(i).DetectionLimitLogScale = False
                TmpTest(i).DetectionLimit = String.Empty
                TmpTest(i).Label = String.Empty
                TmpTest(i).GroupsWithEqualMeans = False

                ' Sizes and blanks the two-group initial values.
                ' IncorrectDirectionInPopulationsMeansInits later parses mu with CDbl, so those
                ' values must be filled in before that runs.
                ReDim TestInits(i).mu(1), TestInits(i).SDBetween(1), TestInits(i).SDWithin(1), TestInits(i).p0(1)
                For j = 0 To 1
                    TestInits(i).mu(j) = String.Empty
                    TestInits(i).SDBetween(j) = String.Empty
                    TestInits(i).SDWithin(j) = String.Empty
                    TestInits(i).p0(j) = String.Empty
                Next j
            Next i

            Do
                LogOrNot.ShowDialog()
                If LogOrNot.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until LogOrNot.DialogResult = DialogResult.OK
            ' It is important to set up NamedVar(i) for each i <NVarsAnalyzed .. 
            ' ... since these is necessary before the user has a chance to process the background information
            ' for the variable
            For i = 0 To NVarsAnalyzed - 1
                ' For a variable "Weight" with log chosen, NamedVar becomes "log(weight)". Without
                ' log it is "weight".
                Test(i).logScale = LogOrNot.UseLog(i)
                Test(i).IndividualLevelMeans = LogOrNot.IndividualLevelMeans(i)
                If LogOrNot.UseLog(i) Then
                    NamedVar(i) = "log(" & AnalyzedVar(i).ToLower & ")"
                Else
                    NamedVar(i) = AnalyzedVar(i).ToLower
                End If
            Next i

            ' Load previos priors if necessary
            If IO.File.Exists(priorfile) Then
                ' Sizes all Max.nprevious + 1 priors before reading, because the number stored in
                ' the file is not known yet.
                For j = 0 To Max.nprevious
                    ReDim PreviousPrior(j).p0(1)
                    ReDim PreviousPrior(j).p0(0).theta(1)
                    ReDim PreviousPrior(j).p0(1).theta(1)
                    ReDim PreviousPrior(j).popmean(1)
                    ReDim PreviousPrior(j).popsd(1)
                    ReDim PreviousPrior(j).sdBetween(1, 1)
                    ReDim PreviousPrior(j).sdWithin(1, 1)
                Next j
                ' Clears the usage flags before the label rows are matched below.
                For j = 0 To Max.nprevious - 1
                    For i = 0 To Max.ntests - 1
                        PreviousPriorUsedForTest(j, i) = False
                    Next i
                Next j
                FileOpen(1, priorfile, OpenMode.Input)
                LineInput(1)
                ' File layout: the first line is skipped and the second gives the count. Each
                ' prior then has a label, a detection-limit flag, an optional detection-limit
                ' block, a tab-separated label row, and six numbers for each of the two groups.
                NPreviousPriors = LineInput(1)
                For j = 0 To NPreviousPriors - 1
                    PreviousPrior(j).Label = LineInput(1)


                    'Introducing case when detection limit was not defined
                    PreviousPrior(j).AnyDetectionLimit = LineInput(1)

                    ' When the flag is False, the detection-limit block is absent from the file.
                    ' The next line read is then the label row, so the optional block and the file
                    ' must agree.
                    If PreviousPrior(j).AnyDetectionLimit Then
                        PreviousPrior(j).DetectionLimit = DecimalStr(LineInput(1))
                        PreviousPrior(j).DetectionLimitLogScale = LineInput(1)
                        For i = 0 To 1
                            ' For each group, the block holds a moments flag and two parameters.
                            ' These lines are consumed only when the flag above was True.
                            PreviousPrior(j).p0(i).DefinedThroughMoments = LineInput(1)
                            PreviousPrior(j).p0(i).theta(0) = DecimalStr(LineInput(1))
                            PreviousPrior(j).p0(i).theta(1) = DecimalStr(LineInput(1))
                        Next i
                    End If

                    ' The label row is held until the numbers are read, then split on tabs below.
                    tmp = LineInput(1)
                    For i = 0 To 1
                        ' Six lines per group, in this order: mean, sd, the two within-sd bounds,
                        ' and the two between-sd bounds. All are converted to the local separator.
                        PreviousPrior(j).popmean(i) = DecimalStr(LineInput(1))
                        PreviousPrior(j).popsd(i) = DecimalStr(LineInput(1))
                        PreviousPrior(j).sdWithin(i, 0) = DecimalStr(LineInput(1))
                        PreviousPrior(j).sdWithin(i, 1) = DecimalStr(LineInput(1))
                        PreviousPrior(j).sdBetween(i, 0) = DecimalStr(LineInput(1))
                        PreviousPrior(j).sdBetween(i, 1) = DecimalStr(LineInput(1))
                    Next i
                    Dim str() As String
                    ' Each field is compared with every NamedVar. The first match marks that
                    ' variable for this prior. Because NamedVar includes the log choice, a label
                    ' "log(weight)" marks weight only when log was chosen for it.
                    str = Split(tmp, vbTab)
                    For i = 0 To UBound(str)
                        ' Look for the label on the name of the difference on the first row
                        For k = 0 To NVarsAnalyzed - 1
                            If str(i) = NamedVar(k) Then
                                PreviousPriorUsedForTest(j, k) = True
                                Exit For
                            End If
                        Next k
                        str(i) = ""
                    Next i
                Next j
                FileClose(1)
            End If

            Do
                Prevalence.ShowDialog()
                If Prevalence.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until Prevalence.DialogResult = DialogResult.OK

            ' Prev.theta keeps two text values: the mean and sd from the dialog when moments were
            ' used, otherwise the alpha and beta typed in.
            Prev.DefinedThroughMoments = Prevalence.DefinedThroughMoments
            ReDim Prev.theta(1)
            If Prev.DefinedThroughMoments Then
                Prev.theta(0) = Prevalence.mu   ' Mean of prevalence
                Prev.theta(1) = Prevalence.sigma
            Else
                Prev.theta(0) = Prevalence.alpha.Text
                Prev.theta(1) = Prevalence.beta.Text
            End If
            Do
                PriorDistrns.ShowDialog()
                If PriorDistrns.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until PriorDistrns.DialogResult = DialogResult.OK

            ' Shows the higher-mean dialog only if some variable still has UNKNOWN as its
            ' larger-mean group.
            Call AskForMoreInfoIfNecessary()

            ' Counts passed in the arguments prefill the dialog only when positive. Zero keeps the
            ' dialog's own defaults.
            If NBurnin > 0 Then Gibbs.burnin.Text = NBurnin
            If NMonitored > 0 Then Gibbs.monitored.Text = NMonitored
            Do
                Gibbs.ShowDialog()
                If Gibbs.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until Gibbs.DialogResult = DialogResult.OK


            Do
                inits.ShowDialog()
                If inits.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until inits.DialogResult = DialogResult.OK
            ' The prevalence initial value is copied after every accepted inits dialog, so
            ' Prev.init always reflects the latest entry.
            Prev.init = inits.prev.Text


            ' Declining this dialog asks for confirmation instead of showing Warning. Confirming
            ' with OK cancels the session, and any other answer shows the directory dialog again.
            If AltTempDir.needed Then
                Do
                    NeedAlternateTempDir.ShowDialog()
                    If NeedAlternateTempDir.DialogResult <> DialogResult.OK Then
                        If MsgBox("Are you sure you want to end SSCOR session?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Warning") = MsgBoxResult.Ok Then Cancel(Outfile.VB)
                    End If
                Loop Until NeedAlternateTempDir.DialogResult = DialogResult.OK
            End If
            RevwgParms = True
            Do
                ' Copied before each review pass, so the review shows any counts changed in the
                ' Gibbs dialog during an earlier pass.
                ProblemReviewal.BurnIn.Text = Gibbs.burnin.Text
                ProblemReviewal.Gibbs.Text = Gibbs.monitored.Text
                Do
                    ProblemReviewal.ShowDialog()
                    If ProblemReviewal.DialogResult <> DialogResult.OK Then
                        Do
                            Warning.ShowDialog()
                        Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                        If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                    End If
                Loop Until ProblemReviewal.DialogResult = DialogResult.OK

                ' Update most current decission on log scale measurements ..
                ' ... if this happens to be needed.
                If ProblemReviewal.No = ReviewLogOrNot Then
                    ' The review dialog's No selects which step to reopen. A value outside 1 to 6
                    ' matches no branch, and the loop simply shows the review again.
                    LogOrNot.Button1.Text = "Back to Problem Reviewal >>"   ' In case I have come back from ProblemReviewal, change label
                    Do
                        LogOrNot.ShowDialog()
                        If LogOrNot.DialogResult <> DialogResult.OK Then
                            Do
                                Warning.ShowDialog()
                            Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                            If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                        End If
                    Loop Until LogOrNot.DialogResult = DialogResult.OK
                    ' Recomputes log flags and NamedVar exactly as after the first log dialog, so
                    ' later steps see the revised names.
                    For i = 0 To NVarsAnalyzed - 1
                        Test(i).logScale = LogOrNot.UseLog(i)
                        Test(i).IndividualLevelMeans = LogOrNot.IndividualLevelMeans(i)
                        If LogOrNot.UseLog(i) Then
                            NamedVar(i) = "log(" & AnalyzedVar(i).ToLower & ")"
                        Else
                            NamedVar(i) = AnalyzedVar(i).ToLower
                        End If
                    Next i

                ElseIf ProblemReviewal.No = ReviewPriorDistrn Then
                    ' Opens the prior dialog on the test chosen in the review. If that revision
                    ' leaves a group unset, the higher-mean dialog follows.
                    PriorDistrns.ok.Text = "Back to Problem Reviewal >>"
                    PriorDistrns.SelectedTest = ProblemReviewal.TestNo
                    Do
                        PriorDistrns.ShowDialog()
                        If PriorDistrns.DialogResult <> DialogResult.OK Then
                            Do
                                Warning.ShowDialog()
                            Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                            If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                        End If
                    Loop Until PriorDistrns.DialogResult = DialogResult.OK

                    Call AskForMoreInfoIfNecessary()

                    ' May need to redefine posterior priors if implied population means
                    ' switched after HigherMeansGroup was revised
                    If IncorrectDirectionInPopulationsMeansInits() Then
                        ' A nonzero result, whether positive or negative, counts as True here. It
                        ' means some variable's initial means now contradict its higher-mean
                        ' group, so the inits dialog is reopened in its flagged state.
                        inits.Incorrect = True
                        Do
                            inits.ShowDialog()
                            If inits.DialogResult <> DialogResult.OK Then
                                Do
                                    Warning.ShowDialog()
                                Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                                If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                            End If
                        Loop Until inits.DialogResult = DialogResult.OK
                        Prev.init = inits.prev.Text
                    End If

                ElseIf ProblemReviewal.No = ReviewInits Then
                    inits.ok.Text = "Back to Problem Reviewal >>"
                    ' Opens the initial-values dialog on the test chosen in the review.
                    inits.SelectedTest = ProblemReviewal.TestNo
                    Do
                        inits.ShowDialog()
                        If inits.DialogResult <> DialogResult.OK Then
                            Do
                                Warning.ShowDialog()
                            Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                            If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                        End If
                    Loop Until inits.DialogResult = DialogResult.OK
                    Prev.init = inits.prev.Text


                ElseIf ProblemReviewal.No = ReviewGibbs Then
                    Do
                        Gibbs.ShowDialog()
                        If Gibbs.DialogResult <> DialogResult.OK Then
                            Do
                                Warning.ShowDialog()
                            Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                            If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                        End If
                    Loop Until Gibbs.DialogResult = DialogResult.OK


                ElseIf ProblemReviewal.No = ReviewPrevalencePrior Then
                    ' Prev.theta was sized when prevalence was first entered, so it is overwritten
                    ' here without being redimensioned.
                    Do
                        Prevalence.ShowDialog()
                        If Prevalence.DialogResult <> DialogResult.OK Then
                            Do
                                Warning.ShowDialog()
                            Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                            If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                        End If
                    Loop Until Prevalence.DialogResult = DialogResult.OK
                    Prev.DefinedThroughMoments = Prevalence.DefinedThroughMoments
                    If Prev.DefinedThroughMoments Then
                        Prev.theta(0) = Prevalence.mu   ' Mean of prevalence
                        Prev.theta(1) = Prevalence.sigma
                    Else
                        Prev.theta(0) = Prevalence.alpha.Text
                        Prev.theta(1) = Prevalence.beta.Text
                    End If
                ElseIf ProblemReviewal.No = ReviewGroupsWithHigherExpectedValues Then
                    Do
                        ' A change of higher-mean group can invert the order of the initial means,
                        ' hence the same direction check as after a prior revision.
                        HigherMeansGroups.ShowDialog()
                        If HigherMeansGroups.DialogResult <> DialogResult.OK Then
                            Do
                                Warning.ShowDialog()
                            Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                            If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                        End If
                    Loop Until HigherMeansGroups.DialogResult = DialogResult.OK

                    ' May need to redefine posterior priors if implied population means
                    ' switched after HigherMeansGroup was revised
                    If IncorrectDirectionInPopulationsMeansInits() Then
                        inits.Incorrect = True
                        Do
                            inits.ShowDialog()
                            If inits.DialogResult <> DialogResult.OK Then
                                Do
                                    Warning.ShowDialog()
                                Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                                If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                            End If
                        Loop Until inits.DialogResult = DialogResult.OK
                        Prev.init = inits.prev.Text
                    End If

                End If
            Loop While RevwgParms

            Do
                outputfile.ShowDialog()
                If outputfile.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until outputfile.DialogResult = DialogResult.OK
            ' Default label used when no identifier column was chosen.
            If Not AnyIDVar Then IDVar = "Id no"

            ' Write information retrieved from users about parameters in riskSolution to operating system 
            FileOpen(1, Outfile.VB, OpenMode.Output)
            ' Decide whether alternate directory can be used to run WinBUGS
            ' This decision is based on a mix of user-knowledge (the program does not
            ' try to guess whether the user has done enough to warrant WinBUGS use) and
            ' programmer's knowledge (don't try to run logfile finds and check if user needs
            ' to clean up direcotories)
            Dim Needs2UseAlternateTempDir As Boolean = AltTempDir.needed And AltTempDir.location.Length > 0
            ' The result file starts with this flag. The directory line follows only when the flag
            ' is True, so a reader must branch on the first line.
            PrintLine(1, Needs2UseAlternateTempDir)
            If Needs2UseAlternateTempDir Then PrintLine(1, AltTempDir.location)
            PrintLine(1, outputfile.OutputFilename)
            ' Index and text of the chosen list item, written together on one line.
            PrintLine(1, outputfile.nlpp.SelectedIndex, outputfile.nlpp.SelectedItem)
            PrintLine(1, Gibbs.burnin.Text)
            PrintLine(1, Gibbs.monitored.Text)
            ' Prevalence block: label, moments flag, then two parameters. DecimalStr with False
            ' turns every comma into a period, so "0,25" is written as "0.25" whatever the locale.
            PrintLine(1, Prevalence.lblPrior.Text)
            PrintLine(1, Prevalence.DefinedThroughMoments)
            If Prevalence.DefinedThroughMoments Then
                PrintLine(1, DecimalStr(Prevalence.mu, False))
                PrintLine(1, DecimalStr(Prevalence.sigma, False))
            Else
                PrintLine(1, DecimalStr(Prevalence.alpha.Text, False))
                PrintLine(1, DecimalStr(Prevalence.beta.Text, False))
            End If
            ' The unclassified path is always written, even when empty. Each of the other two is
            ' preceded by an existence flag and written only when the file exists.
            PrintLine(1, InputDataFile(2))
            PrintLine(1, IO.File.Exists(InputDataFile(0)))
            If IO.File.Exists(InputDataFile(0)) Then PrintLine(1, InputDataFile(0))
            PrintLine(1, IO.File.Exists(InputDataFile(1)))
            If IO.File.Exists(InputDataFile(1)) Then PrintLine(1, InputDataFile(1))
            PrintLine(1, AnyIDVar)
            ' Identifier line present only when AnyIDVar is True.
            If AnyIDVar Then PrintLine(1, IDVar)

            ' Per-variable block count, followed by one block for each analyzed variable.
            PrintLine(1, NVarsAnalyzed)
            For i = 0 To NVarsAnalyzed - 1
                ' Log flag, individual-level flag and variable name on one line.
                PrintLine(1, Test(i).logScale, Test(i).IndividualLevelMeans, AnalyzedVar(i))
                PrintLine(1, Test(i).Label)
                ' Writes True only for EXPOSED, so both UNEXPOSED and UNKNOWN come out as False.
                PrintLine(1, Test(i).GroupWithLargerMean = EXPOSED)    ' True if the exposed group has the larger mean
                PrintLine(1, Test(i).AnyDetectionLimit)
                ' Detection-limit block, present only when its flag is True: limit, log-scale
                ' flag, then the exposed group's moments flag and bounds, then the same for the
                ' unexposed group.
                If Test(i).AnyDetectionLimit Then
                    PrintLine(1, DecimalStr(CStr(Test(i).DetectionLimit), False))
                    PrintLine(1, Test(i).DetectionLimitLogScale)
                    PrintLine(1, Test(i).p0(EXPOSED).DefinedThroughMoments)
                    PrintLine(1, DecimalStr(CStr(Test(i).p0(EXPOSED).theta(LowerLimit)), False))
                    PrintLine(1, DecimalStr(CStr(Test(i).p0(EXPOSED).theta(UpperLimit)), False))
                    PrintLine(1, Test(i).p0(UNEXPOSED).DefinedThroughMoments)
                    PrintLine(1, DecimalStr(CStr(Test(i).p0(UNEXPOSED).theta(LowerLimit)), False))
                    PrintLine(1, DecimalStr(CStr(Test(i).p0(UNEXPOSED).theta(UpperLimit)), False))
                End If
                ' Group 0, then group 1: mean, sd, the within-sd bounds only when individual-level
                ' means apply, then the between-sd bounds.
                For j = 0 To 1
                    PrintLine(1, DecimalStr(CStr(Test(i).popmean(j)), False))
                    PrintLine(1, DecimalStr(CStr(Test(i).popsd(j)), False))

                    If Test(i).IndividualLevelMeans Then
                        PrintLine(1, DecimalStr(CStr(Test(i).sdWithin(j, LowerLimit)), False))
                        PrintLine(1, DecimalStr(CStr(Test(i).sdWithin(j, UpperLimit)), False))
                    End If
                    PrintLine(1, DecimalStr(CStr(Test(i).sdBetween(j, LowerLimit)), False))
                    PrintLine(1, DecimalStr(CStr(Test(i).sdBetween(j, UpperLimit)), False))
                Next j
            Next i
            ' Initial values follow: prevalence first, then for each variable and group the mean,
            ' an optional within-sd, the between-sd, and p0 when a detection limit exists. The
            ' optional lines follow the same flags as above.
            PrintLine(1, DecimalStr(inits.prev.Text, False))
            For i = 0 To NVarsAnalyzed - 1
                For j = 0 To 1
                    PrintLine(1, DecimalStr(TestInits(i).mu(j), False))
                    If Test(i).IndividualLevelMeans Then PrintLine(1, DecimalStr(TestInits(i).SDWithin(j), False))
                    PrintLine(1, DecimalStr(TestInits(i).SDBetween(j), False))
                    If Test(i).AnyDetectionLimit Then PrintLine(1, DecimalStr(TestInits(i).p0(j), False))
                Next j
            Next i
            FileClose(1)
            Return
        ElseIf mode = Action.viewOutputfiles Then
            ' The viewer is shown only after the labels were filled from the arguments earlier.
            ViewOutputFiles.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Returns to the starting directory first, so a relative result path resolves as at startup.
    ''' It then writes the single word CANCELLED and ends the program; control never returns to the
    ''' caller.
    ''' </summary>
    Sub Cancel(ByVal outfile As String)
        ChDir(CWD)
        FileOpen(1, outfile, OpenMode.Output)
        PrintLine(1, "CANCELLED")
        FileClose(1)
        End
    End Sub
    ''' <summary>
    ''' Converts a number's text between separators. With local True in a comma locale, every period
    ''' becomes a comma ("0.5" gives "0,5"). In any other case every comma becomes a period, which
    ''' is how values are written to files. All occurrences are replaced, including any grouping
    ''' separators.
    ''' </summary>
    Function DecimalStr(ByVal x As String, Optional ByVal local As Boolean = True) As String
        ' If You are using Italian style ...
        If local And ItalianStyle Then 'If it has a ".", change to ","
            DecimalStr = Replace(x, ".", ",")
        Else 'If You are not using italian style 
            ' If it has a "," change to "."
            DecimalStr = Replace(x, ",", ".")
        End If
    End Function
    ''' <summary>
    ''' True when x, or a non-empty y, contains the separator the locale does not use for decimals.
    ''' And binds tighter than Or, so each locale checks only its own forbidden character. For
    ''' example, "1,5" in a period locale gives True.
    ''' </summary>
    Function ForbiddenDecimalCharacter(ByVal x As String, Optional ByVal y As String = "") As Boolean
        Dim vbokay As Boolean = True
        If Not ItalianStyle And RegularExpressions.Regex.IsMatch(x, ",") Or _
           ItalianStyle And RegularExpressions.Regex.IsMatch(x, "\.") Then vbokay = False
        If vbokay And Len(y) > 0 Then
            If Not ItalianStyle And RegularExpressions.Regex.IsMatch(y, ",") Or _
               ItalianStyle And RegularExpressions.Regex.IsMatch(y, "\.") Then vbokay = False
        End If
        ForbiddenDecimalCharacter = Not vbokay
    End Function

    ''' <summary>
    ''' True only for numeric text with no fractional part. In a period locale "3.0" gives True and
    ''' "2.5" gives False, and non-numeric text gives False without throwing. Parsing follows the
    ''' current culture.
    ''' </summary>
    Function IsIntegerStr(ByVal xtxt As String) As Boolean ' Bring value of txtbox to calculate value of xtxt if necessary
        Dim vbokay As Boolean = False
        If IsNumeric(xtxt) Then
            vbokay = CDbl(xtxt) Mod 1 = 0
        End If
        IsIntegerStr = vbokay
    End Function

    ''' <summary>
    ''' The separator message takes precedence. Its texts are set in main only in the
    ''' problem-description mode. Otherwise altmsg is shown with the given title, or with the
    ''' default message-box title when the title is empty.
    ''' </summary>
    Public Sub PopUpErrorMsg(ByVal AnyCommaInNumEntry As Boolean, ByVal altmsg As String, Optional ByVal bartitle As String = "Invalid entry", Optional ByVal OnlyIntegers As Boolean = False)
        If (AnyCommaInNumEntry) Then
            If OnlyIntegers Then
                MsgBox(AnyCommaInNumericEntryMsg4Integers, MsgBoxStyle.Exclamation, "Ambiguous values")
            Else
                MsgBox(AnyCommaInNumericEntryMsg, MsgBoxStyle.Exclamation, "Ambiguous values")
            End If
        ElseIf (Len(bartitle) > 0) Then
            MsgBox(altmsg, MsgBoxStyle.Exclamation, bartitle)
        Else
            MsgBox(altmsg)
        End If
    End Sub

    ''' <summary>
    ''' Method-of-moments conversion from a mean m and standard deviation s to beta shape
    ''' parameters. With m = 0.2 and s = 0.1, alpha = 0.04 * 0.8 / 0.01 - 0.2 = 3 and beta = 3 * (5
    ''' - 1) = 12, and 3 / 15 gives back the mean 0.2.
    ''' </summary>
    Sub ComputeBetaParms(ByRef alpha As String, ByRef beta As String, ByVal mu As String, ByVal sigma As String)
        Dim moment1 As Double = CDbl(mu)
        Dim moment2 As Double = CDbl(sigma)
        Dim alpha1 As Double
        Dim beta1 As Double

        ' The arithmetic is in Double, so s = 0 gives infinite values rather than an error. The
        ' results are stored back into the string arguments using the culture's number format.
        alpha1 = moment1 * moment1 * (1 - moment1) / moment2 / moment2 - moment1
        ' the scale parameter, beta, is just a scalar multiple of alpha
        ' beta = alpha * (1 - number)/number
        beta1 = alpha1 * (1 / moment1 - 1)
        alpha = alpha1
        beta = beta1
    End Sub

    ''' <summary>
    ''' Returns 0 when every variable's initial means agree with its chosen higher group, so ties
    ''' never count as a conflict. Otherwise it returns a code for the first conflicting variable i:
    ''' -(i + 1) when exposed should be larger but is smaller, or i + 1 when exposed is larger
    ''' without being chosen. For example, index 1 marked exposed-larger with means 3 and 5 returns
    ''' -2.
    ''' </summary>
    Function IncorrectDirectionInPopulationsMeansInits() As Integer
        Dim i As Integer
        IncorrectDirectionInPopulationsMeansInits = 0
        For i = 0 To NVarsAnalyzed - 1
            If Test(i).GroupWithLargerMean = EXPOSED Then
                If CDbl(TestInits(i).mu(EXPOSED)) < CDbl(TestInits(i).mu(UNEXPOSED)) Then
                    IncorrectDirectionInPopulationsMeansInits = -(i + 1)
                    Exit For
                End If
            ElseIf CDbl(TestInits(i).mu(EXPOSED)) > CDbl(TestInits(i).mu(UNEXPOSED)) Then
                IncorrectDirectionInPopulationsMeansInits = i + 1
                Exit For
            End If
        Next i
    End Function

    ''' <summary>
    ''' Shows the higher-mean dialog only when at least one analyzed variable still has UNKNOWN.
    ''' </summary>
    Private Sub AskForMoreInfoIfNecessary()
        Dim i As Integer
        Dim reply As Boolean = False
        For i = 0 To NVarsAnalyzed - 1
            If Test(i).GroupWithLargerMean = UNKNOWN Then
                reply = True
                Exit For
            End If
        Next i
        If reply Then
            Do
                HigherMeansGroups.ShowDialog()
                If HigherMeansGroups.DialogResult <> DialogResult.OK Then
                    Do
                        Warning.ShowDialog()
                    Loop Until Warning.DialogResult = DialogResult.Retry Or Warning.DialogResult = DialogResult.Cancel
                    If Warning.DialogResult = DialogResult.Cancel Then Cancel(Outfile.VB)
                End If
            Loop Until HigherMeansGroups.DialogResult = DialogResult.OK
        End If
    End Sub


    ''' <summary>
    ''' Opens a file or web page with the desktop's default program. Mono's shell execute starts
    ''' only programs, so there the desktop's opener, xdg-open, is started with the path.
    ''' </summary>
    Sub OpenWithDefaultProgram(ByVal path As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The path is quoted so that one containing spaces reaches the opener as a single
            ' argument.
            Process.Start("xdg-open", """" & path & """")
        Else
            Process.Start(path)
        End If
    End Sub

    ''' <summary>
    ''' Joins the two texts with " -- " when the second is non-empty, so ("a", "b") shows "a -- b".
    ''' </summary>
    Sub MyFlag(ByVal txt1 As String, Optional ByVal txt2 As String = "")
        Dim MyMsg As String = txt1
        If Len(txt2) > 0 Then MyMsg &= " -- " & txt2
        flag.lbl.Text = MyMsg
        flag.ShowDialog()
    End Sub

    ''' <summary>
    ''' Downloads the change log, looks for a version marker in it, and sets
    ''' MoreRecentVersionAvailable and MoreRecentVersion. A failed download leaves the text empty,
    ''' which follows the same path as a page with no marker.
    ''' </summary>
    Private Sub CheckPackageMoreRecentVersionAvailability(ByVal pkgname As String)
        Dim Match As RegularExpressions.Match
        Dim WWWversion As String = String.Empty
        ' Open an Http Web Client Connection
        Dim w As System.Net.WebClient = New System.Net.WebClient()
        ' Define null string to store url 
        Dim tmpstr As String = String.Empty
        Try
            ' The page bytes are decoded as ASCII before the marker is searched for.
            tmpstr = System.Text.Encoding.ASCII.GetString(w.DownloadData(Pkg.ChangeLog))
        Catch ex As Exception
            ' This error handling command is required in situations in which there is no internet connection
            ' Perphas it may be better not to say needs to update if not connected
            MoreRecentVersionAvailable = False ' Won't let user update
        End Try
        If tmpstr.Length > 0 Then
            ' ChangeLog is set up in a common way, our job is to capture its version number which should show somewhere
            ' as <!-- Current version: 1.0.? -->
            Match = System.Text.RegularExpressions.Regex.Match(tmpstr, "<!--\s*Current version:\s*([\d\.]+)\s*-->")
            ' The captured group holds only digits and dots, such as "1.2.3", which is what
            ' VersionOnTheWebIsMoreRecent expects.
            If Match.Success() Then
                WWWversion = Match.Groups.Item(1).Value
            Else
                ' If Current version information is not available, then we cannot allow user to update
                MoreRecentVersionAvailable = False
            End If
        Else
            ' If Http file is empty, then we cannot allow update
            MoreRecentVersionAvailable = False
        End If
        ' Addition of WWW version (nonempty) to MoreRecentVersionCheck() function 
        ' is present to prevent getting the window for "no update" when there is no 
        ' internet connection

        If WWWversion.Length And VersionOnTheWebIsMoreRecent(WWWversion) Then
            ' Let's make sure we don't ask user to upgrade to a version that he/she is not ready or willing to accept
            ' This is stored in a log file that we create in the temporary directory of OutFile.DoNotAskMeAgain 
            If IO.File.Exists(Outfile.DoNotAskMeAgain) Then
                ' Verify that the latest version of release version is not in the log Version tracking file
                ' that we are excluding. This means, user has not ask to never bother again about a release version 
                ' that he/she doesn't want to onsider.
                MoreRecentVersionAvailable = True
                ' Reached only for a newer web version. Each line of the declined file is compared
                ' to it, and a match suppresses the offer.
                FileOpen(1, Outfile.DoNotAskMeAgain, OpenMode.Input)
                Do
                    If LineInput(1) = WWWversion Then
                        MoreRecentVersionAvailable = False
                        Exit Do
                    End If
                Loop Until EOF(1)
                FileClose(1)
                ' A newer version that is not listed deletes the declined file, so versions
                ' declined earlier will be offered again.
                If MoreRecentVersionAvailable Then IO.File.Delete(Outfile.DoNotAskMeAgain)
            Else
                'no ignored version, so more recent version is available
                MoreRecentVersionAvailable = True
            End If
            ' MoreRecentVersion is set only when an offer will actually be made.
            If MoreRecentVersionAvailable Then MoreRecentVersion = WWWversion
        End If
    End Sub

    ''' <summary>
    ''' Compares the versions one dot-separated integer at a time from the left and stops at the
    ''' first part that differs. A part missing on one side counts as -1, so "1.2.0" is newer than
    ''' "1.2". Example: "1.10.0" against "1.9.3" gives 1 = 1, then 10 &gt; 9, so True. A part that
    ''' is not an integer makes CInt throw. Versions equal in every part give False.
    ''' </summary>
    Function VersionOnTheWebIsMoreRecent(ByVal wwwVersion As String) As Boolean
        ' Function takes input string (to prevent change)
        VersionOnTheWebIsMoreRecent = False
        Dim loop_flag As Boolean = False
        Dim Match As RegularExpressions.Match
        Dim PkgVersionNum As String = Pkg.CurrentVersion
        Dim wwwVersionNum As Integer
        Dim PkgSubVersionNum As Integer
        ' Identical strings are equal at once. Versions written differently but equal in every part
        ' (such as "1.02" and "1.2.") end the loop once both strings have run out.
        If wwwVersion = PkgVersionNum Then Return False
        ' Each pass strips the leading number from both strings. The loop ends at the first part
        ' that differs, or when both strings are used up with all parts equal.
        Do Until loop_flag
            ' String is of the form Version = Num1.Num2.Num3...
            ' Recovery of wwwVesionNum
            Match = System.Text.RegularExpressions.Regex.Match(wwwVersion, "\.")
            If Match.Success Then
                wwwVersionNum = CInt(wwwVersion.Substring(0, Match.Index))
                wwwVersion = wwwVersion.Substring(Match.Index + 1)
            ElseIf wwwVersion.Length > 0 Then
                wwwVersionNum = CInt(wwwVersion)
                wwwVersion = String.Empty
            Else
                wwwVersionNum = -1 ' If empty, negative number forces PkgSubversion to be larger
            End If

            Match = System.Text.RegularExpressions.Regex.Match(PkgVersionNum, "\.")
            If Match.Success Then
                PkgSubVersionNum = CInt(PkgVersionNum.Substring(0, Match.Index))
                PkgVersionNum = PkgVersionNum.Substring(Match.Index + 1)
            ElseIf PkgVersionNum.Length > 0 Then
                PkgSubVersionNum = CInt(PkgVersionNum)
                PkgVersionNum = String.Empty
            Else
                ' No more information on Package SubVersion
                PkgSubVersionNum = -1 ' If empty, negative number forces wwwVersionNum to be larger
            End If

            ' Example: "2.0" against "2". The first pass compares 2 with 2, leaving "0" and "".
            ' The second pass compares 0 with -1, so the result is True.
            If wwwVersionNum <> PkgSubVersionNum Then
                VersionOnTheWebIsMoreRecent = (wwwVersionNum > PkgSubVersionNum)
                loop_flag = True
            ElseIf wwwVersion.Length = 0 And PkgVersionNum.Length = 0 Then
                loop_flag = True
            End If
        Loop
    End Function
    ''' <summary>
    ''' The greedy pattern runs up to the last dot, and the lower-cased rest is the extension. With
    ''' no dot the whole name counts as the extension. "a.HTM" is kept, "a.txt" becomes
    ''' "a.txt.html", and any forcedExtension other than "html" or "odc" returns an empty string.
    ''' </summary>
    Function ForcedHtmlExtension(ByVal fname As String, Optional ByVal forcedExtension As String = "html") As String
        Dim x As New RegularExpressions.Regex(".*\.")
        Dim mname As String = String.Empty
        Dim Match As System.Text.RegularExpressions.Match
        Dim Extension As String
        Match = x.Match(fname)
        Extension = fname.Substring(Match.Length).ToLower
        If forcedExtension = "html" Then
            If Extension = "html" Or Extension = "htm" Then
                mname = fname
            Else
                mname = fname & "." & forcedExtension
            End If
        ElseIf forcedExtension = "odc" Then
            If Extension = "odc" Then
                mname = fname
            Else
                mname = fname & "." & forcedExtension
            End If
        End If
        ForcedHtmlExtension = mname
    End Function

    ''' <summary>
    ''' The Max values are used as highest indices, so each array gets Max + 1 entries.
    ''' Redimensioning without Preserve discards earlier contents, so this must run before anything
    ''' is stored.
    ''' </summary>
    Public Sub InitializeArrays()
        ReDim AnalyzedVar(Max.ntests)
        ReDim NamedVar(Max.ntests)
        ReDim PreviousPrevalence(Max.nprevious)
        ReDim PreviousPrior(Max.nprevious)
        ReDim PreviousPriorUsedForTest(Max.nprevious, Max.ntests)
        ReDim Test(Max.ntests)
        ReDim TmpTest(Max.ntests)
    End Sub

    ''' <summary>
    ''' Splits a header line into names. Quoted names are taken whole, unquoted ones end at a comma.
    ''' In each name, runs of non-word characters become single spaces, the result is trimmed, and
    ''' spaces become underscores. tmp is Nothing when no name is found.
    ''' </summary>
    Sub CSVHeader2VariableNames(ByRef tmp As String(), ByVal str As String)
        ' Function used to remove any tabs or commas located in header 
        ' of a SAS-type data set so that output named variables don't
        ' have "" added at the end 
        '
        ' This is important because in some data sets variables have been exported from 
        ' Excel and when there is a comma (such as Follow,Up.Time it can be
        ' misleading 
        Dim varlist As String()
        ' Two quote characters in a row, an escaped quote inside a quoted field, are replaced by a
        ' blank before parsing so they cannot end a name early.
        Dim DoubleQuotes As String = """"""
        Dim forbiddencharcont_flag As Boolean = True
        Dim Match As System.Text.RegularExpressions.Match
        Dim VariableName As String
        Dim indx_varlist As Integer = -1
        ' Make sure there are no doubled quotes, change them to a blank
        str = RegularExpressions.Regex.Replace(str, DoubleQuotes, " ")
        ' Each pass removes one field from the front of the line. The pass that finds no comma, or
        ' only whitespace, ends the loop.
        Do While forbiddencharcont_flag
            ' There are three different ways in which variables are separated in the header used to export a data file
            '   - A variable can begin with quotes and end with quotes => "+?*"
            '   - A variable can be accompanied by commas  .. implicitly +?* will let you know when it begins
            ' End, but if not, then it implies the end of string or end of vaiable name 
            ' Observe that as the string is reduced we identify (multiple & consecutive) items that imply that the reduced string is < actual string
            Match = System.Text.RegularExpressions.Regex.Match(str, "\S")
            If Match.Success Then
                Select Case Match.Value
                    Case """"
                        '"Variable" .... STANDARD CASE
                        str = str.Substring(Match.Index + 1)
                        Match = System.Text.RegularExpressions.Regex.Match(str, """")
                        VariableName = str.Substring(0, Match.Index)
                        str = str.Substring(Match.Index + 1)
                        VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName, "\W+", " ")
                        VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName.Trim, "  ", " ")
                        If VariableName.Length > 0 Then
                            indx_varlist += 1
                            ReDim Preserve varlist(indx_varlist)
                            varlist(indx_varlist) = System.Text.RegularExpressions.Regex.Replace(VariableName, " ", "_")
                        End If
                    ' Reached when a comma follows a quoted field. The text before the comma is
                    ' blank, so nothing is added and the comma is dropped. For example,
                    ' "Follow,Up.Time",Age leaves ",Age", then "Age".
                    Case ","
                        ' If variables are separated by "," ... that would not help
                        VariableName = str.Substring(0, Match.Index)
                        str = str.Substring(Match.Index + 1)
                        VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName, "\W+", " ")
                        VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName.Trim, "  ", " ")
                        If VariableName.Length > 0 Then
                            indx_varlist += 1
                            ReDim Preserve varlist(indx_varlist)
                            varlist(indx_varlist) = System.Text.RegularExpressions.Regex.Replace(VariableName, " ", "_")
                        End If
                    Case Else
                        ' This the case when the first Match.Value happend to be something else
                        ' (well it'll always be something else), but I wanted to code things in a fashion
                        ' that seems clearer, so I just treat each case separately within the case-else block
                        Match = System.Text.RegularExpressions.Regex.Match(str, ",")
                        ' An unquoted field runs to the next comma. With no comma left, the rest
                        ' of the line is the last field.
                        If Match.Success Then
                            VariableName = str.Substring(0, Match.Index)
                            str = str.Substring(Match.Index + 1)
                            VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName, "\W+", " ")
                            VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName.Trim, "  ", " ")
                            If VariableName.Length > 0 Then
                                indx_varlist += 1
                                ReDim Preserve varlist(indx_varlist)
                                varlist(indx_varlist) = System.Text.RegularExpressions.Regex.Replace(VariableName, " ", "_")
                            End If
                        Else
                            ' In this case, the bearer string is not changed, because there are no quotes, nor commas in it
                            VariableName = str
                            VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName, "\W+", " ")
                            VariableName = System.Text.RegularExpressions.Regex.Replace(VariableName.Trim, "  ", " ")
                            If VariableName.Length > 0 Then
                                indx_varlist += 1
                                ReDim Preserve varlist(indx_varlist)
                                varlist(indx_varlist) = System.Text.RegularExpressions.Regex.Replace(VariableName, " ", "_")
                            End If
                            ' The last field has been taken, so no further pass is needed.
                            forbiddencharcont_flag = False
                        End If
                End Select
            Else
                forbiddencharcont_flag = False
            End If
        Loop
        ' Hands the collected names back through the ByRef argument. main reads them only when a
        ' header file exists.
        tmp = varlist
    End Sub

End Module
