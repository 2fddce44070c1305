' The rules that need no database.
Public Class RuleTests

    <Fact>
    Public Sub CompareStrings_IgnoresCaseAndStreetAbbreviations()
        ' Case is ignored and "street" matches "ST", so the two addresses score the full 100.
        Assert.Equal(100.0, LetterPairSimilarity.CompareStrings("12 main street", "12 MAIN ST"))
        ' The score is a percentage, and 85.7 is six sevenths, checked to one decimal place.
        Assert.Equal(85.7, LetterPairSimilarity.CompareStrings("MAIN", "MAIN ST"), 1)
        Assert.Equal(0.0, LetterPairSimilarity.CompareStrings("MAIN", "ROAD"))
    End Sub

    <Fact>
    Public Sub ValidateLength_CutsOverLongTextAndReportsItOncePerProperty()
        Dim validation As New DispatchGateValidation
        ' Text over the limit is cut to its first five characters, and repeating the call for the
        ' same property returns the cut text again without a second error.
        Assert.Equal("Couri", validation.ValidateLength("jobText1", "Courier St", 5))
        Assert.Equal("Couri", validation.ValidateLength("jobText1", "Courier St", 5))
        Assert.Equal("short", validation.ValidateLength("jobText2", "short", 5))
        ' Nothing comes back as Nothing, and neither it nor the short text adds an error, so the
        ' report has one line.
        Assert.Null(validation.ValidateLength("jobText3", Nothing, 5))
        Assert.Equal("jobText1: jobText1 has a maximum length of 5 chars value of ""Courier St"" was truncated" & Environment.NewLine,
                     validation.ToString())
    End Sub

    <Fact>
    Public Sub LogMessage_WritesEachSeverityInItsLayout()
        ' The log is shared state, so it is cleared first to let the line indexes below start at
        ' this test's entries, and it is cleared again at the end.
        DispatchGateJobLogging.ClearLog()
        DispatchGateJobLogging.LogMessage("fault {0}", DispatchGateJobLogging.LogSeverity.Fault, 1)
        DispatchGateJobLogging.LogMessage("report", DispatchGateJobLogging.LogSeverity.Report)
        DispatchGateJobLogging.LogMessage("useful", DispatchGateJobLogging.LogSeverity.Useful)
        DispatchGateJobLogging.LogMessage("verbose", DispatchGateJobLogging.LogSeverity.Verbose)
        DispatchGateJobLogging.LogMessage("", DispatchGateJobLogging.LogSeverity.DottedLine)
        DispatchGateJobLogging.LogMessage("", DispatchGateJobLogging.LogSeverity.LineBreak)
        Dim log As String = DispatchGateJobLogging.Log.ToString()
        Dim lines() As String = log.Split(Environment.NewLine)
        Const stamp As String = "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d "
        ' Fault and Report both write at Critical, and Useful writes Info with two spaces before
        ' the colon.
        Assert.Matches(stamp & "Critical : fault 1 \[dispatchGateJob\]$", lines(0))
        Assert.Matches(stamp & "Critical : report \[dispatchGateJob\]$", lines(1))
        Assert.Matches(stamp & "Info  : useful \[dispatchGateJob\]$", lines(2))
        Assert.Matches(stamp & "Debug : verbose \[dispatchGateJob\]$", lines(3))
        ' DottedLine ignores its empty message and writes 48 dots at Debug.
        Assert.Matches(stamp & "Debug : \.{48} \[dispatchGateJob\]$", lines(4))
        ' LineBreak adds 76 dashes ending in vbCrLf, followed by one more newline.
        Assert.EndsWith(Environment.NewLine & New String("-"c, 76) & vbCrLf & Environment.NewLine, log)
        DispatchGateJobLogging.ClearLog()
        Assert.Equal(0, DispatchGateJobLogging.Log.Length)
    End Sub

    <Fact>
    Public Sub FormatMax_FormatsAndCutsToTheMaximum()
        ' "Job 12345" is formatted first, then cut to six characters.
        Assert.Equal("Job 12", modDispatchGateUtilities.FormatMax("Job {0}", 6, 12345))
        Assert.Equal("Job 5", modDispatchGateUtilities.FormatMax("Job {0}", 6, 5))
        ' A missing format or a maximum of zero gives an empty string, not Nothing.
        Assert.Equal(String.Empty, modDispatchGateUtilities.FormatMax(Nothing, 6))
        Assert.Equal(String.Empty, modDispatchGateUtilities.FormatMax("Job", 0))
    End Sub

End Class
