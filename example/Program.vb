' A caller of the library: makes the two databases when they are not there yet, then creates a
' job from its XML, reads it back with its status history and checks an account number.
Module Program

    Function Main(ByVal args() As String) As Integer
        ' Exit codes: 2 when the token argument is missing, 1 when the library throws a
        ' DispatchGateJobException (caught below), and 0 when every step runs.
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- <security token> [folder]")
            Return 2
        End If
        ' CreateDirectory makes the folder, parents included, when it is missing. It returns it
        ' when it is already there. FullName makes the path absolute, so the connection strings do
        ' not depend on the current directory.
        Dim folder As String = Directory.CreateDirectory(If(args.Length > 1, args(1), Directory.GetCurrentDirectory())).FullName
        Dim connString = Function(name As String) "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Path.Combine(folder, name & ".db")
        For Each name As String In {"Dispatcher", "AcardaLib"}
            Dim file As String = Path.Combine(folder, name & ".db")
            ' A file that is already there is left as it is, and its script is not run again.
            If Not IO.File.Exists(file) Then
                ' The connection opens only a file that exists, so an empty one is written first.
                ' The Database script copied beside the executable then builds its tables.
                IO.File.WriteAllBytes(file, Array.Empty(Of Byte)())
                Dim script As String = IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Database", name & ".sql"))
                Using connection As New OleDbConnection(connString(name)), command As New OleDbCommand(script, connection)
                    connection.Open()
                    command.ExecuteNonQuery()
                End Using
                Console.WriteLine("Made {0}", file)
            End If
        Next

        Try
            Dim gate As New DispatchGateJob(args(0), "example", connString("Dispatcher"), connString("AcardaLib"))

            ' AllowBlankClient lets the job be stored without an account or payment-by client.
            ' Without it, such a record gets MissingPaymentBy.
            Dim reply As DGJobReply = gate.CreateNewJob(
                "<DispatchGateJobRecord><AllowBlankClient>true</AllowBlankClient><jobClientRef>EX-1</jobClientRef>" &
                "<jobToClient>Corner Store</jobToClient><jobToSuburb>Newtown</jobToSuburb><jobNotes>Leave at the door</jobNotes>" &
                "</DispatchGateJobRecord>")
            Console.WriteLine("CreateNewJob: {0} {1}", reply.Result, reply.Description)
            Dim log As String = gate.Log
            Console.WriteLine(log)

            ' The new job number is read from the log's "job number [n]" line. When that line is
            ' absent, the read-back is skipped.
            Dim created As Match = Regex.Match(log, "job number \[(\d+)\]")
            If created.Success Then
                Dim job As DispatchGateJobRecordStatusHistory = gate.GetJobInclStatusHistory(CInt(created.Groups(1).Value))
                Console.WriteLine("GetJobInclStatusHistory: job {0} ref {1} to {2}, {3} status {4}", job.JobRecord.jobJobNumber,
                                  job.JobRecord.jobClientRef, job.JobRecord.ToAddress, job.JobRecord.jobNotes, job.JobRecord.jobSusRID)
                For Each status As DispatchGateStatusHistory In job.StatusHistory
                    Console.WriteLine("  {0:s} status {1}: {2}", status.sthDTStatus, status.sthSusRID, status.sthReason)
                Next
            End If

            Console.WriteLine("IsAccountValid(ACC1): {0}", gate.IsAccountValid("ACC1"))
            Console.WriteLine(gate.Log)
            Return 0
        Catch ex As DispatchGateJobException
            Console.Error.WriteLine("{0}: {1}", ex.ErrorCode, ex.Message)
            Return 1
        End Try
    End Function

End Module
