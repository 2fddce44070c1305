' Keeps a process-wide text log in one shared StringBuilder, with no instances, since the
' constructor is private. LogMessage first fills the caller's format string with its arguments
' using invariant culture, then appends one line chosen by severity: timestamped in local time as
' yyyy-MM-dd HH:mm:ss, labelled, and tagged "[dispatchGateJob]". Callers read the text through Log
' and reset it with ClearLog, which swaps in a new builder instead of emptying the old one, so a
' builder fetched from Log before ClearLog keeps its earlier text.
Imports System.Globalization

Friend Class DispatchGateJobLogging

#Region " Enumerations "

    ''' <summary>
    ''' Aliases share values with their targets: Fault and Report are Critical (2), Useful is
    ''' Information (1), Verbose is Debug (0). The Select below therefore logs an alias exactly like
    ''' its target, while LineBreak is 3 and DottedLine is 4.
    ''' </summary>
    Friend Enum LogSeverity
        Debug = 0
        Information
        Critical
        LineBreak
        DottedLine
        Fault = Critical
        Report = Critical
        Useful = Information
        Verbose = Debug
    End Enum

#End Region

#Region " Properties "

    Private Shared m_Log As System.Text.StringBuilder = New System.Text.StringBuilder()

    Friend Shared ReadOnly Property Log() As System.Text.StringBuilder
        Get
            Return DispatchGateJobLogging.m_Log
        End Get
    End Property

#End Region

    Friend Shared Sub ClearLog()

        DispatchGateJobLogging.m_Log = New Text.StringBuilder()

    End Sub

    Friend Shared Sub LogMessage(ByVal message As String, _
                                 ByVal severity As LogSeverity, ByVal ParamArray args() As Object)

        'message = logged message
        'severity = level of message
        'args = any objects that might need to be substituted into the final message (formatting)

        'does an individual log message (in required format) and adds it to the message stack

        'format message for logging
        Dim logMsg As String = String.Format(Globalization.CultureInfo.InvariantCulture, message, args)

        ' Formatting happens before this branch, so a format string that does not match args
        ' throws even for the separator severities, which discard logMsg.
        Select Case severity

            Case LogSeverity.Debug

                DispatchGateJobLogging.m_Log.AppendLine(String.Format(CultureInfo.InvariantCulture, _
                                        "{0} Debug : {1} [dispatchGateJob]", _
                                        New Object() {DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture), logMsg}))

            Case LogSeverity.Information

                'Production level
                DispatchGateJobLogging.m_Log.AppendLine(String.Format(CultureInfo.InvariantCulture, _
                                        "{0} Info  : {1} [dispatchGateJob]", _
                                        New Object() {DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture), logMsg}))

            Case LogSeverity.Critical

                'Production level
                DispatchGateJobLogging.m_Log.AppendLine(String.Format(CultureInfo.InvariantCulture, _
                                        "{0} Critical : {1} [dispatchGateJob]", _
                                        New Object() {DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture), logMsg}))

            Case LogSeverity.LineBreak

                ' The dashes already end in CrLf and AppendLine adds another newline, so a 76-dash
                ' rule is followed by one blank line.
                DispatchGateJobLogging.m_Log.AppendLine(String.Format(CultureInfo.InvariantCulture, _
                        "{0}{1}", New Object() {New String("-"c, 76), ControlChars.CrLf}))

            Case LogSeverity.DottedLine

                ' Uses the Debug label with 48 dots in place of the message, giving a timestamped
                ' visual divider.
                DispatchGateJobLogging.m_Log.AppendLine(String.Format(CultureInfo.InvariantCulture, _
                                        "{0} Debug : {1} [dispatchGateJob]", _
                                        New Object() {DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture), New String("."c, 48)}))

            ' Reached only by integers cast to LogSeverity outside 0 to 4, which append an empty
            ' line.
            Case Else

                DispatchGateJobLogging.m_Log.AppendLine(String.Empty)

        End Select

    End Sub

    Private Sub New()
        'Class implements Shared methods only
    End Sub

End Class
