''' <summary>
''' The modes other than the problem description, each started as the R package starts it.
''' </summary>
Public Class ModeTests

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test gets its own empty
    ''' WorkDir, and all the paths that Args builds point into it.
    ''' </summary>
    Public Sub New()
        NewWorkDir()
    End Sub

    <Fact>
    Public Sub NoArgumentsEndsAtOnceWritingNothing()
        ' No dialog is scripted, so the test passes only if the program returns by itself; a
        ' dialog left open would hold the thread until the two-minute join limit.
        RunProgram(New String() {})
        Assert.Empty(Directory.GetFiles(WorkDir))
    End Sub

    <Fact>
    Public Sub SetPathsWritesBothPathsAndNeedsBoth()
        Dim stayedOpen As Boolean
        ' Mode 4 takes the R path and the WinBUGS path as its own two arguments, and the empty
        ' second one leaves the WinBUGS box empty for the first click.
        RunProgram(Args(4, "/usr/lib/R/bin/R", ""),
            Sub() OnShow(Main.SettingPaths,
                Sub()
                    ' The message box this click raises runs a modal loop on the same thread, and
                    ' the driver's timer closes it inside that loop, so the click returns while
                    ' the form is still shown.
                    Main.SettingPaths.Ok.PerformClick()
                    stayedOpen = Main.SettingPaths.Visible
                    Main.SettingPaths.WinBugs.Text = "/opt/WinBUGS14/WinBUGS14.exe"
                    Main.SettingPaths.Ok.PerformClick()
                End Sub))
        Assert.True(stayedOpen)
        Assert.Equal({"Paths to R and WinBUGS must both be specified."}, Messages)
        Assert.Equal({"/usr/lib/R/bin/R", "/opt/WinBUGS14/WinBUGS14.exe"}, File.ReadAllLines(InWork("answer.txt")))
    End Sub

    <Fact>
    Public Sub ViewOutputFilesListsTheFilesThatExist()
        ' out.txt is left out, so its label must come back empty; the file contents do not matter,
        ' only that the files exist.
        For Each name As String In {"out.html", "data.html", "out.odc", "out.pdf"}
            File.WriteAllText(InWork(name), name)
        Next
        Dim shown As String() = Nothing
        RunProgram(Args(7, "True", InWork("out.html"), InWork("data.html"), InWork("out.odc"), InWork("out.txt"), InWork("out.pdf")),
            Sub() OnShow(Main.ViewOutputFiles,
                Sub()
                    With Main.ViewOutputFiles
                        shown = {.lblMainOutputFile.Text, .HtmlDataFile.Text, .WinBUGSodc.Text, .WinBUGStxt.Text, .pdf.Text, .lblThisPkg.Text}
                        .ClosePgm.PerformClick()
                    End With
                End Sub))
        Assert.Equal({InWork("out.html"), InWork("data.html"), InWork("out.odc"), "", InWork("out.pdf"), "Pkg"}, shown)
    End Sub

    <Fact>
    Public Sub ErrorMessageShowsBothFiles()
        Dim shown As String() = Nothing
        RunProgram(Args(3, InWork("out.html"), InWork("log.txt")),
            Sub() OnShow(Main.ErrorMsg,
                Sub()
                    shown = {Main.ErrorMsg.Text, Main.ErrorMsg.MainOutputFile.Text, Main.ErrorMsg.logfile.Text}
                    ' ErrorMsg has no scripted way out, so the run is stopped once its texts are
                    ' read; the title joins the first two arguments, package name and version.
                    StopRun()
                End Sub))
        Assert.Equal({"Pkg 1.0", InWork("out.html"), InWork("log.txt")}, shown)
    End Sub

    <Fact>
    Public Sub ImmortalityKeyDialogNamesThePackageAndCloses()
        Dim title As String = Nothing, result As DialogResult
        RunProgram(Args(8),
            Sub() OnShow(Main.DownloadWinBUGSImmortalityKey,
                Sub()
                    title = Main.DownloadWinBUGSImmortalityKey.Text
                    Main.DownloadWinBUGSImmortalityKey.Ok.PerformClick()
                    result = Main.DownloadWinBUGSImmortalityKey.DialogResult
                    StopRun()
                End Sub))
        Assert.Equal("Pkg 1.0", title)
        Assert.Equal(DialogResult.OK, result)
    End Sub

    <Fact>
    Public Sub LinksAndHelpOpenTheirFilesWithTheDesktopOpener()
        Dim opener As String = InWork("bin")
        Directory.CreateDirectory(opener)
        ' An xdg-open script placed first on PATH appends each path it is given to opened.txt, so
        ' the test sees which files the program opened.
        File.WriteAllText(Path.Combine(opener, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & InWork("opened.txt") & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & Path.Combine(opener, "xdg-open")).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", opener & ":" & oldPath)
        File.WriteAllText(InWork("out.html"), "")
        Try
            RunProgram(Args(7, "False", InWork("out.html"), "", "", "", ""),
                Sub() OnShow(Main.ViewOutputFiles,
                    Sub()
                        ClickLink(Main.ViewOutputFiles.lblMainOutputFile)
                        Main.ViewOutputFiles.MenuItem1.PerformClick()
                        Main.ViewOutputFiles.ClosePgm.PerformClick()
                    End Sub))
        Finally
            ' PATH is restored even when the run throws, because later tests in this process share
            ' it.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
        ' The openers may still be running when the program returns, so the file is polled for up
        ' to ten seconds for its two lines, which are sorted because they can finish in either
        ' order.
        Dim deadline As Date = Now.AddSeconds(10)
        Do Until File.Exists(InWork("opened.txt")) AndAlso File.ReadAllLines(InWork("opened.txt")).Length = 2 OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Dim opened As String() = File.ReadAllLines(InWork("opened.txt"))
        Array.Sort(opened)
        Assert.Equal({InWork("manual.pdf"), InWork("out.html")}, opened)
    End Sub

End Class
