' The data manager and the log are one for the whole process, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The library's jobs behind the licence check, through the one data manager of the process, on
' database files made for each test.
Public Class DataJobTests

    ''' <summary>
    ''' xUnit creates a new instance of this class for each test, so each test gets its own fresh
    ''' database files.
    ''' </summary>
    Private ReadOnly Databases As New TestDatabases
    ''' <summary>
    ''' One manager serves the whole process. Each test's constructor repoints it at that test's
    ''' files, so a setting changed in one test (such as the connection string at 710) is reset
    ''' before the next.
    ''' </summary>
    Private ReadOnly Manager As DispatchGateJobDataManager = DispatchGateJobDataManager.Instance

    Public Sub New()
        Manager.DispatcherConnString = Databases.ConnString("Dispatcher")
        Manager.AcardaLibConnString = Databases.ConnString("AcardaLib")
        ' The user name starts each status-history reason, as in "tester created new job".
        Manager.UserName = "tester"
    End Sub

    Private Sub Dispatcher(ByVal sql As String, ParamArray values() As Object)
        TestDatabases.Execute(Databases.ConnString("Dispatcher"), sql, values)
    End Sub

    Private Function BlankClientJob() As DispatchGateJobRecord
        Return New DispatchGateJobRecord With {.AllowBlankClient = True, .jobClientRef = "REF-9"}
    End Function

    <Fact>
    Public Sub Starting_ChecksTheTokenThenBothConnections()
        ' A bad token fails in the constructor with SecurityFailed, before any database is
        ' touched.
        Dim refused = Assert.Throws(Of DispatchGateJobException)(
            Function() New DispatchGateJob("no token", "tester", Databases.ConnString("Dispatcher"), Databases.ConnString("AcardaLib")))
        Assert.Equal(DGJErrorCode.SecurityFailed, refused.ErrorCode)

        ' CheckDatabaseConnections returns, rather than throws, its failure: Nothing when both
        ' databases open.
        Assert.Null(Manager.CheckDatabaseConnections())
        Manager.DispatcherConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Path.Combine(Databases.Folder, "missing.db")
        Dim failed = Assert.IsType(Of DispatchGateJobException)(Manager.CheckDatabaseConnections())
        Assert.Equal(DGJErrorCode.OleDbConnectionFailed, failed.ErrorCode)
        ' The connection does not create a missing file, so the failed check leaves no file
        ' behind.
        Assert.False(File.Exists(Path.Combine(Databases.Folder, "missing.db")))
    End Sub

    <Fact>
    Public Sub AddNewJob_FillsTheDerivedFieldsFromClientOptionsAndLookups()
        Dispatcher("INSERT INTO Clients (cliAccountNumber, cliCompany, cliContact, cliPhysicalAddress1, cliPhysicalCity, cliSuburb1, " &
                   "cliZonRID, cliDefaultVehicle, cliDefaultVehicle2) VALUES ('ACC1', 'Acme Ltd', 'Ann', '1 Main St', 'Sydney', 'Newtown', 4, 'CAR1', 'CAR2')")
        Dispatcher("INSERT INTO Types (typTypeName, typTypeAmount, typResponseTime) VALUES ('Delivery', 45, 30), ('Courier', 25, 0)")
        Dispatcher("INSERT INTO PriceJobType (prcTypeRID, prcClientRID, prcAmount) VALUES (1, 1, 60)")
        Dispatcher("INSERT INTO Suburb (subSuburbName, subLeadTime) VALUES ('NEWTOWN', 20)")
        Dispatcher("INSERT INTO Vehicles (vehDisplayName, vehEngineType, vehMobile) VALUES ('CAR1', 1, NULL), ('CAR2', 8, ' ')")
        Dispatcher("INSERT INTO Warnings (wrnSearchText, wrnMessage) VALUES ('NEWTOWN', 'Dog on site')")
        Dispatcher("UPDATE [Lock] SET locLastJobNumber = 1041, locDispatchCentreRID = 3")
        ' With these options, the stored job traces to: cost 60 (price row over the type's 45);
        ' required time now+30 (response time); dispatch time required−20 (suburb lead time); end
        ' time required+90 (Duration); zone 4 from the client; and centre 3 from Lock.
        Dispatcher("UPDATE Options SET optClientDetails = 1, optJRAutoCost = 1, optCalcJobResponseTime = 1, optCalcLeadTime = 1, optSuburbLeadtime = 1, " &
                   "optZoneDetails = 1, optUseDispatchCentre = 1, optUseWarnings = 1, optWarningsSearchField = 1, optWarningsTargetField = 2, optWarningsSearchPrecision = 80")
        ' Field 1 maps to " jobFromSuburb " (padding included) as the warning search field. Field
        ' 2 maps to jobText1 as the target, where "NEWTOWN Dog on site" is expected.
        TestDatabases.Execute(Databases.ConnString("AcardaLib"), "INSERT INTO acardaFieldSource (fsrFieldID, fsrFieldName) VALUES (1, ' jobFromSuburb '), (2, 'jobText1')")
        ' Seconds are zeroed, so a required time 30 minutes on can read 30–31 minutes after this
        ' if the clock crosses a minute.
        Dim before As DateTime = modDispatchGateUtilities.DateNowZeroSeconds()

        ' The lower-case "acc1" still finds account ACC1. Lock's last number 1041 makes this job
        ' 1042 and the next one 1043.
        Dim reply = Manager.AddNewJob(New DispatchGateJobRecord With {.jobAccountNumber = "acc1", .jobType = "Delivery", .ClientDefaultVehicle = 1, .Duration = 90})
        Assert.Equal(DGJobResult.Success, reply.Result)
        Dim job = Manager.GetJobDetail(1042)
        Assert.Equal("Acme Ltd", job.jobPaymentBy)
        Assert.Equal(1, job.jobClientRID)
        Assert.Equal("Acme Ltd", job.jobFromClient)
        Assert.Equal("Ann", job.jobFromContactName)
        Assert.Equal("1 Main St", job.jobFromAddressLine1)
        Assert.Equal("Newtown", job.jobFromSuburb)
        Assert.Equal(60D, job.jobCost)
        Assert.InRange((job.jobDTRequired.Value - before).TotalMinutes, 30, 31)
        Assert.Equal(job.jobDTRequired.Value.AddMinutes(-20), job.jobDTDispatch.Value)
        Assert.Equal(job.jobDTRequired.Value.AddMinutes(90), job.jobDTEndTime.Value)
        Assert.Equal(4, job.jobZonRID)
        Assert.Equal("CAR1", job.jobVehicle)
        ' CAR1, with engine type 1 and a NULL mobile, ends in Dispatch with the pending-dispatch
        ' time stamped. CAR2, with engine type 8 and a blank mobile, stays NewJob with none
        ' (checked at 758–759).
        Assert.Equal(DispatchGateEnums.JobStatus.Dispatch, CType(job.jobSusRID, DispatchGateEnums.JobStatus))
        Assert.Equal(job.jobDTNewJob.Value, job.jobDTPendingDispatch.Value)
        Assert.Equal(3, job.jobDispatchCentreRID)
        Assert.Equal("NEWTOWN Dog on site", job.jobText1)
        Dim history = Manager.GetJobStatusHistory(job.jobJobRID)
        Assert.Equal("tester created new job", Assert.Single(history).sthReason)

        ' The given jobClientRID 7 is replaced by 1, the client the account number finds.
        Assert.Equal(DGJobResult.Success, Manager.AddNewJob(New DispatchGateJobRecord With {.jobClientRID = 7, .jobAccountNumber = "ACC1", .jobType = "Courier", .ClientDefaultVehicle = 2}).Result)
        Dim second = Manager.GetJobDetail(1043)
        Assert.Equal(1, second.jobClientRID)
        Assert.Equal(25D, second.jobCost)
        Assert.Equal("CAR2", second.jobVehicle)
        Assert.Equal(DispatchGateEnums.JobStatus.NewJob, CType(second.jobSusRID, DispatchGateEnums.JobStatus))
        Assert.Null(second.jobDTPendingDispatch)
    End Sub

    <Fact>
    Public Sub AddNewJob_RepliesWithTheFailureItMeets()
        Dispatcher("INSERT INTO Clients (cliAccountNumber, cliCompany) VALUES ('ACC1', 'Acme Ltd')")
        ' One failure per record: an unknown account, then an unknown payment-by company, then
        ' neither given. Next, a blank-client job succeeds until Options, and then Lock, are
        ' emptied.
        Assert.Equal(DGJobResult.InvalidAccount, Manager.AddNewJob(New DispatchGateJobRecord With {.jobAccountNumber = "ACC2"}).Result)
        Assert.Equal(DGJobResult.InvalidPaymentBy, Manager.AddNewJob(New DispatchGateJobRecord With {.jobPaymentBy = "Nobody"}).Result)
        Assert.Equal(DGJobResult.MissingPaymentBy, Manager.AddNewJob(New DispatchGateJobRecord).Result)
        Assert.Equal(DGJobResult.Success, Manager.AddNewJob(BlankClientJob()).Result)
        Dispatcher("DELETE FROM Options")
        Assert.Equal(DGJobResult.NoOptions, Manager.AddNewJob(BlankClientJob()).Result)
        Dispatcher("DELETE FROM [Lock]")
        Assert.Equal(DGJobResult.FailedGetJobNumber, Manager.AddNewJob(BlankClientJob()).Result)
    End Sub

    <Fact>
    Public Sub AddNewJob_StoresAJobReadFromXml()
        ' 60 characters against a 50-character limit: deserialising records the error in
        ' ValidationErrors, and the stored value keeps the first 50.
        Dim xml As String = "<DispatchGateJobRecord><AllowBlankClient>true</AllowBlankClient><jobClientRef>" & New String("R"c, 60) &
                            "</jobClientRef><jobToSuburb>Glebe</jobToSuburb></DispatchGateJobRecord>"
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(DispatchGateJobRecord))
        Dim record = CType(serializer.Deserialize(New StringReader(xml)), DispatchGateJobRecord)
        Assert.Contains("jobClientRef has a maximum length of 50", record.ValidationErrors)

        Assert.Equal(DGJobResult.Success, Manager.AddNewJob(record).Result)
        Dim job = Manager.GetJobDetail(1)
        Assert.Equal(New String("R"c, 50), job.jobClientRef)
        Assert.Equal("Glebe", job.jobToSuburb)
    End Sub

    <Fact>
    Public Sub GetJobDetail_ReadsAStoredJobThatCanBeAddedAgainAsNew()
        Manager.AddNewJob(BlankClientJob())
        Dim job = Manager.GetJobDetail(1)
        Assert.Equal("REF-9", job.jobClientRef)
        Assert.False(job.IsNewRecord)
        ' A job number that is not stored gives Nothing, not an exception.
        Assert.Null(Manager.GetJobDetail(99))

        job.SetNewJobDefaults()
        job.AllowBlankClient = True
        Assert.Equal(DGJobResult.Success, Manager.AddNewJob(job).Result)
        Dim copy = Manager.GetJobDetail(2)
        Assert.Equal("REF-9", copy.jobClientRef)
        ' After SetNewJobDefaults and the add, the record's RID no longer matches stored job 1's,
        ' so job 1 was not overwritten.
        Assert.NotEqual(job.jobJobRID, Manager.GetJobDetail(1).jobJobRID)
    End Sub

    <Fact>
    Public Sub UpdateJobDetail_StampsTheNewStatusAndAddsItToTheHistory()
        ' With optCalcResponseTime on, starting a job stores the TimeSpan text of started minus
        ' jobDTNewJob, about 25 minutes here.
        Dispatcher("UPDATE Options SET optCalcResponseTime = 1")
        Manager.AddNewJob(BlankClientJob())
        Dim job = Manager.GetJobDetail(1)
        Dim newJob As DateTime = modDispatchGateUtilities.DateNowZeroSeconds().AddMinutes(-25)
        job.jobDTNewJob = newJob
        job.jobSusRID = DispatchGateEnums.JobStatus.Started

        Assert.Equal(DGJobResult.Success, Manager.UpdateJobDetail(job).Result)
        Dim started = Manager.GetJobDetail(1)
        Assert.Equal(started.jobDTJobStarted.Value.Subtract(newJob).ToString(), started.jobResponseTime)
        Dim history = Manager.GetJobStatusHistory(started.jobJobRID)
        Assert.Equal({"tester created new job", "tester updated status"}, history.Select(Function(h) h.sthReason))
        Assert.Equal(DispatchGateEnums.JobStatus.Started, CType(history(1).sthSusRID, DispatchGateEnums.JobStatus))

        Assert.Equal(DGJobResult.Success, Manager.UpdateJobDetail(started).Result)
        ' Saving again with the same status adds no history entry, so the count stays at 2.
        Assert.Equal(2, Manager.GetJobStatusHistory(started.jobJobRID).Count)
        started.jobJobRID = 99
        ' An RID that matches no stored job gives Failed.
        Assert.Equal(DGJobResult.Failed, Manager.UpdateJobDetail(started).Result)
    End Sub

    <Fact>
    Public Sub IsAccountNumberValid_FindsOnlyAStoredAccount()
        ' The two values bind to the "?" markers in order.
        Dispatcher("INSERT INTO Clients (cliAccountNumber, cliCompany) VALUES (?, ?)", "ACC1", "Acme Ltd")
        Assert.True(Manager.IsAccountNumberValid("ACC1"))
        Assert.False(Manager.IsAccountNumberValid("ACC2"))
    End Sub

    <Fact>
    Public Sub AddNewJob_LeavesItsStepsInTheLog()
        ' The log is process-wide, so it is cleared first to hold only this add's lines.
        DispatchGateJobLogging.ClearLog()
        Manager.AddNewJob(BlankClientJob())
        Dim log As String = DispatchGateJobLogging.Log.ToString()
        Assert.Contains("Job job number [1] (AddNewJob)", log)
        Assert.Contains("Job created successful for job RID [1] job number [1] (AddNewJob)", log)
    End Sub

End Class
