<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program in this process, as the R package does with its arguments, on a thread of
''' its own, and plays a script of user actions on each dialog as it opens. Message boxes are
''' answered with their default button and their texts kept in Messages.
''' </summary>
Friend Module Driver
    Private ReadOnly Scripts As New Dictionary(Of Form, Queue(Of Action))
    Private ReadOnly ByType As New Dictionary(Of Type, Queue(Of Action(Of Form)))
    Private ReadOnly Opened As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Unscripted As New List(Of String)
    Public WorkDir As String

    ''' <summary>
    ''' A fresh folder for one test's files.
    ''' </summary>
    Sub NewWorkDir()
        WorkDir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(WorkDir)
    End Sub

    Function InWork(ByVal name As String) As String
        Return Path.Combine(WorkDir, name)
    End Function

    ''' <summary>
    ''' Arguments 1 to 14 (package, files, limits, answer file, temp dir, mode), then the mode's own.
    ''' </summary>
    Function Args(ByVal mode As Integer, ByVal ParamArray modeArgs As String()) As String()
        Dim a As New List(Of String) From {"Pkg", "1.0", "http://pkg.example", "file://" & InWork("changelog.html"),
            InWork("manual.pdf"), InWork("donotask.txt"), "9", "9", "9", InWork("install.html"),
            InWork("answer.txt"), "False", WorkDir, CStr(mode)}
        a.AddRange(modeArgs)
        Return a.ToArray()
    End Function

    ''' <summary>
    ''' Queues one action per showing of form; each runs once the form is open.
    ''' </summary>
    Sub OnShow(ByVal form As Form, ByVal ParamArray actions As Action())
        If Not Scripts.ContainsKey(form) Then
            Scripts(form) = New Queue(Of Action)
            AddHandler form.Load, Sub() Play(form)
        End If
        For Each a As Action In actions
            Scripts(form).Enqueue(a)
        Next
    End Sub

    ''' <summary>
    ''' Queues one action per showing of a dialog that the program makes anew each time.
    ''' </summary>
    Sub OnOpen(ByVal formType As Type, ByVal ParamArray actions As Action(Of Form)())
        If Not ByType.ContainsKey(formType) Then ByType(formType) = New Queue(Of Action(Of Form))
        For Each a As Action(Of Form) In actions
            ByType(formType).Enqueue(a)
        Next
    End Sub

    Private Sub Play(ByVal form As Form)
        If Scripts(form).Count = 0 Then
            Unscripted.Add(form.Name)
            form.BeginInvoke(New Action(AddressOf StopRun))
        Else
            form.BeginInvoke(Scripts(form).Dequeue())
        End If
    End Sub

    ''' <summary>
    ''' Ends the run where it stands, so that no End statement after it ends the test host.
    ''' </summary>
    Sub StopRun()
        Thread.CurrentThread.Abort()
    End Sub

    ''' <summary>
    ''' Clicks a label as a user would: only one that is shown and enabled.
    ''' </summary>
    Sub Click(ByVal control As Control)
        If Not (control.Visible AndAlso control.Enabled) Then
            Unscripted.Add("click on " & control.Name)
            StopRun()
        End If
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Fresh forms and start-up state for every run, as in a new process; setup then scripts them.
    ''' </summary>
    Sub RunProgram(ByVal args As String(), Optional ByVal setup As Action = Nothing)
        Dim failure As Exception = Nothing
        Messages.Clear() : Unscripted.Clear() : Scripts.Clear() : ByType.Clear() : Opened.Clear()
        Dim ui As New Thread(
            Sub()
                Try
                    ResetProgram()
                    If setup IsNot Nothing Then setup()
                    Dim answerer As New System.Windows.Forms.Timer
                    answerer.Interval = 200
                    AddHandler answerer.Tick, AddressOf AnswerMessageBoxes
                    answerer.Start()
                    Main.main(args)
                    answerer.Stop()
                Catch ex As ThreadAbortException
                    Thread.ResetAbort()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        If Not ui.Join(120000) Then
            ui.Abort()
            Throw New TimeoutException("The program did not finish.")
        End If
        If failure IsNot Nothing Then Throw New Exception("The program failed.", failure)
        Assert.Empty(Unscripted)
    End Sub

    ''' <summary>
    ''' Closes an open message box, keeping its text, and accepts an open file or folder dialog
    ''' with the name that the script set on it.
    ''' </summary>
    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
                Exit For
            ElseIf f.GetType().Name = "DialogForm" Then
                CType(f.AcceptButton, Button).PerformClick()
                Exit For
            ElseIf ByType.ContainsKey(f.GetType()) AndAlso Not Opened.Contains(f) AndAlso ByType(f.GetType()).Count > 0 Then
                Opened.Add(f)
                ByType(f.GetType()).Dequeue()(f)
                Exit For
            End If
        Next
    End Sub

    Private Sub ResetProgram()
        Main.DownloadWinBUGSImmortalityKey = New DownloadWinBUGSImmortalityKey()
        Main.ErrorMsg = New ErrorMsg()
        Main.flag = New flag()
        Main.Gibbs = New gibbs()
        Main.HigherMeansGroups = New HigherMeansGroups()
        Main.inits = New inits()
        Main.InputDataFiles = New InputDataFiles()
        Main.LogOrNot = New LogOrNot()
        Main.NeedAlternateTempDir = New NeedAlternateTempDir()
        Main.NewVersionAvailable = New NewVersionAvailable()
        Main.outputfile = New OutputFile()
        Main.Prevalence = New Prevalence()
        Main.PriorDistrns = New PriorDistrns()
        Main.ProblemReviewal = New ProblemReviewal()
        Main.SettingPaths = New SettingPaths()
        Main.Vars2Include = New Vars2Include()
        Main.ViewOutputFiles = New ViewOutputFiles()
        Main.Warning = New Warning()
        Main.Welcome = New Welcome()
        Main.RevwgParms = False
        Main.MoreRecentVersionAvailable = False
        Main.NPreviousPriors = 0
    End Sub
End Module
