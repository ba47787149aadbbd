''' <summary>
''' The rules of Main that the jobs rest on: header parsing, version check, decimal separators,
''' output names, Beta moments and the direction of initial means.
''' </summary>
Public Class RulesTests

    ''' <summary>
    ''' Quoted names lose their quotes, and their commas, dots and runs of spaces each become a
    ''' single underscore. Blanks around a name are trimmed and empty fields are dropped. A blank
    ''' header leaves the array Nothing.
    ''' </summary>
    <Theory>
    <InlineData("""Follow,Up.Time"", age ,x", "Follow_Up_Time|age|x")>
    <InlineData("id,,""Zinc  level"",", "id|Zinc_level")>
    <InlineData("  ", Nothing)>
    Public Sub HeaderLineGivesVariableNames(ByVal header As String, ByVal names As String)
        Dim found As String() = Nothing
        CSVHeader2VariableNames(found, header)
        If names Is Nothing Then
            Assert.Null(found)
        Else
            Assert.Equal(names.Split("|"c), found)
        End If
    End Sub

    ''' <summary>
    ''' Parts are compared as numbers, so 10 beats 9 in "1.10.0". A missing part counts as lower
    ''' than ".0" only when the web has it, and "1.02" equals "1.2". A trailing dot is never newer.
    ''' </summary>
    <Theory>
    <InlineData("1.9.3", "1.10.0", True)>
    <InlineData("1.9.3", "1.9.2", False)>
    <InlineData("1.2", "1.2.0", True)>
    <InlineData("1.2.0", "1.2", False)>
    <InlineData("1.2", "1.2", False)>
    <InlineData("1.2", "1.02", False)>
    <InlineData("1.2", "1.2.", False)>
    Public Sub WebVersionIsComparedPartByPart(ByVal current As String, ByVal onTheWeb As String, ByVal newer As Boolean)
        ' The comparison reads the current version from this shared field, so it must be set
        ' first.
        Pkg.CurrentVersion = current
        ' The comparison runs on a task with a ten-second wait, so a hang fails the test instead
        ' of blocking the run.
        Dim comparison As Tasks.Task(Of Boolean) = Tasks.Task.Run(Function() VersionOnTheWebIsMoreRecent(onTheWeb))
        Assert.True(comparison.Wait(10000), "The comparison did not end.")
        Assert.Equal(newer, comparison.Result)
    End Sub

    <Fact>
    Public Sub DecimalSeparatorFollowsTheCulture()
        ' ItalianStyle is shared, so it is restored in Finally for the tests that follow.
        Dim wasItalian As Boolean = ItalianStyle
        Try
            ItalianStyle = False
            Assert.Equal("0.25", DecimalStr("0,25"))
            Assert.True(ForbiddenDecimalCharacter("1,5"))
            ' One badly separated argument among several is enough.
            Assert.True(ForbiddenDecimalCharacter("1.5", "2,5"))
            Assert.False(ForbiddenDecimalCharacter("1.5", "2.5"))
            ItalianStyle = True
            Assert.Equal("0,25", DecimalStr("0.25"))
            ' A False second argument forces the dot whatever the style.
            Assert.Equal("0.25", DecimalStr("0,25", False))
            Assert.True(ForbiddenDecimalCharacter("1.5"))
            Assert.False(ForbiddenDecimalCharacter("1,5"))
        Finally
            ItalianStyle = wasItalian
        End Try
    End Sub

    ''' <summary>
    ''' An extension matching without case (HTM for html) is kept, and any other is appended after
    ''' the full name. Asking for pdf gives an empty name.
    ''' </summary>
    <Theory>
    <InlineData("out.HTM", "html", "out.HTM")>
    <InlineData("run.1.txt", "html", "run.1.txt.html")>
    <InlineData("out", "html", "out.html")>
    <InlineData("model.odc", "odc", "model.odc")>
    <InlineData("model", "odc", "model.odc")>
    <InlineData("out.pdf", "pdf", "")>
    Public Sub OutputNameGetsItsExtension(ByVal name As String, ByVal extension As String, ByVal expected As String)
        Assert.Equal(expected, ForcedHtmlExtension(name, extension))
    End Sub

    ''' <summary>
    ''' For mean 0.3 and deviation 0.1, the factor is 0.3*0.7/0.01-1 = 20, so alpha = 0.3*20 = 6 and
    ''' beta = 0.7*20 = 14.
    ''' </summary>
    <Theory>
    <InlineData("0.5", "0.1", 12.0, 12.0)>
    <InlineData("0.3", "0.1", 6.0, 14.0)>
    Public Sub BetaParametersMatchTheMoments(ByVal mu As String, ByVal sigma As String, ByVal alpha As Double, ByVal beta As Double)
        Dim a As String = Nothing, b As String = Nothing
        ComputeBetaParms(a, b, mu, sigma)
        Assert.Equal(alpha, CDbl(a), 9)
        Assert.Equal(beta, CDbl(b), 9)
    End Sub

    <Theory>
    <InlineData(1, "2", "1", 0)>
    <InlineData(1, "1", "2", -2)>
    <InlineData(0, "1", "2", 0)>
    <InlineData(0, "2", "1", 2)>
    Public Sub InitialMeansMustFollowTheHigherGroup(ByVal higher As Integer, ByVal exposedMean As String, ByVal unexposedMean As String, ByVal expected As Integer)
        NVarsAnalyzed = 2
        ReDim Test(1), TestInits(1)
        For i As Integer = 0 To 1
            ' Zero means on both variables leave only variable 1 able to break the rule.
            TestInits(i).mu = {"0", "0"}
        Next
        Test(1).GroupWithLargerMean = higher
        TestInits(1).mu(EXPOSED) = exposedMean
        TestInits(1).mu(UNEXPOSED) = unexposedMean
        ' A mismatch gives 2 or -2 by its direction, and agreement gives 0.
        Assert.Equal(expected, IncorrectDirectionInPopulationsMeansInits())
    End Sub

End Class
