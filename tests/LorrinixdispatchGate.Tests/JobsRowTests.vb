' The typed Jobs row: a record written by SyncJobsRecordData reads back through the row constructor.
Public Class JobsRowTests

    <Fact>
    Public Sub SyncJobsRecordData_KeepsTheRecordsValues()
        Dim record As New DispatchGateJobRecord With {
            .jobJobNumber = 1042, .jobClientRef = "REF-1", .jobToSuburb = "Newtown", .jobCost = 12.5D,
            .jobNumericLong3 = 7, .jobNumericSng2 = 1.5F, .jobYesNo4 = True, .jobEmailStatus = 1,
            .jobDate1 = New DateTime(2026, 3, 4, 5, 6, 7, 890), .jobDTJobStarted = Nothing}
        Dim table As New DispatcherDS.JobsDataTable
        Dim row As DispatcherDS.JobsRow = table.NewJobsRow()
        ' The row is added to its table before SyncJobsRecordData fills it.
        table.AddJobsRow(row)
        row.SyncJobsRecordData(record)

        ' Reading back through the row constructor carries each field type through a column:
        ' decimal, integer, single, boolean, short and date.
        Dim back As New DispatchGateJobRecord(row)
        Assert.Equal(1042, back.jobJobNumber)
        Assert.Equal("REF-1", back.jobClientRef)
        Assert.Equal("Newtown", back.jobToSuburb)
        Assert.Equal(12.5D, back.jobCost)
        Assert.Equal(7, back.jobNumericLong3)
        Assert.Equal(1.5F, back.jobNumericSng2)
        Assert.True(back.jobYesNo4)
        Assert.Equal(CShort(1), back.jobEmailStatus)
        ' The 890 milliseconds set on jobDate1 do not come back, and only whole seconds survive.
        Assert.Equal(New DateTime(2026, 3, 4, 5, 6, 7), back.jobDate1.Value)
        ' A Nothing date is stored as a null column rather than a default date.
        Assert.Null(back.jobDTJobStarted)
        Assert.True(row.IsjobDTJobStartedNull())
    End Sub

End Class
