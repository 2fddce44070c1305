Friend Class DispatchGateJobDataManager

#Region "Singleton class code"

    ''' <summary>
    ''' Created when the class is first used; Instance always returns this one object, so the
    ''' connection strings, user name and dgJob set through it are shared by every caller that goes
    ''' through Instance.
    ''' </summary>
    Private Shared m_Instance As New DispatchGateJobDataManager

    ''' <summary>
    ''' Returns the shared object; its connection strings must be set before any method that gives a
    ''' table adapter a connection is called.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As DispatchGateJobDataManager
        Get
            Return DispatchGateJobDataManager.m_Instance
        End Get
    End Property

    ''' <summary>
    ''' Starts empty; DispatcherConn copies whatever value is here at the moment it is read, so a
    ''' change takes effect on the next query and not on connections already handed out.
    ''' </summary>
    Private m_DispatcherConnString As String = String.Empty
    Friend Property DispatcherConnString() As String
        Get
            Return m_DispatcherConnString
        End Get
        Set(ByVal value As String)
            m_DispatcherConnString = value
        End Set
    End Property

    ''' <summary>
    ''' Starts empty and is read only through AcardaLibConn, which CheckDatabaseConnections and
    ''' GetAcardaFieldSource use; the options field-name lookups therefore fail while this is unset.
    ''' </summary>
    Private m_AcardaLibConnString As String = String.Empty
    Friend Property AcardaLibConnString() As String
        Get
            Return m_AcardaLibConnString
        End Get
        Set(ByVal value As String)
            m_AcardaLibConnString = value
        End Set
    End Property

    ''' <summary>
    ''' Each read builds a new, unopened connection from the current string; every query below is
    ''' handed one of these, so no connection object is shared between calls or between retry
    ''' passes.
    ''' </summary>
    Friend ReadOnly Property DispatcherConn() As System.Data.OleDb.OleDbConnection
        Get
            Return New System.Data.OleDb.OleDbConnection(m_DispatcherConnString)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as DispatcherConn, for the AcardaLib database.
    ''' </summary>
    Friend ReadOnly Property AcardaLibConn() As System.Data.OleDb.OleDbConnection
        Get
            Return New System.Data.OleDb.OleDbConnection(m_AcardaLibConnString)
        End Get
    End Property

    ''' <summary>
    ''' Write-only and empty by default; its value is only formatted into the text of status history
    ''' rows written by AddNewJob and UpdateJobDetail.
    ''' </summary>
    Private m_UserName As String = String.Empty
    Friend WriteOnly Property UserName() As String
        Set(ByVal value As String)
            m_UserName = value
        End Set
    End Property

#End Region

#Region "Database access"

    ''' <summary>
    ''' Returns the failure as a DispatchGateJobException instead of throwing it, and Nothing when
    ''' both databases open. AcardaLib is tried first, so a failure there leaves the dispatcher
    ''' database untested. An OleDbException maps to OleDbConnectionFailed; any other exception,
    ''' such as opening with an empty connection string, maps to Unspecified.
    ''' </summary>
    Friend Function CheckDatabaseConnections() As System.Exception
        Try
            'Open and close the DB connection to test it
            Using conn As System.Data.OleDb.OleDbConnection = AcardaLibConn
                ' Open is the actual test; Close and the end of the Using release the connection
                ' at once so nothing stays open after the check.
                conn.Open()
                conn.Close()
            End Using

            Using conn As System.Data.OleDb.OleDbConnection = DispatcherConn
                conn.Open()
                conn.Close()
            End Using
        Catch ex As System.Data.OleDb.OleDbException
            Return New DispatchGateJobException(DGJErrorCode.OleDbConnectionFailed, ex.Message, ex)
        Catch ex As System.Exception
            Return New DispatchGateJobException(DGJErrorCode.Unspecified, ex.Message, ex)
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Builds the job on the caller's own record object, held in dgJob, filling empty fields in
    ''' numbered steps before inserting. Expected failures come back as a DGJobReply with a result
    ''' code, but exceptions thrown by the lookups before the insert loop are not caught here and
    ''' reach the caller. On success the caller's object carries the new jobJobNumber, jobJobRID and
    ''' every defaulted field.
    ''' </summary>
    Friend Function AddNewJob(ByVal jobDetail As DispatchGateJobRecord) As DGJobReply

        Dim retryCount As Integer
        ' The whole build runs under thisLock because dgJob is an instance field: the warnings
        ' helpers read and write it by reflection, and a second concurrent call would replace it
        ' mid-build.
        SyncLock thisLock
            ' A Nothing record returns NoJobDetail before any database access or job number
            ' reservation.
            If (jobDetail Is Nothing) Then
                Return New DGJobReply(DGJobResult.NoJobDetail, "No job details were passed to add new job")
            Else

                'Save job to process
                dgJob = jobDetail

                'All time stamps use current time minus seconds
                Dim currentDate As DateTime = modDispatchGateUtilities.DateNowZeroSeconds

                '============================================================================================
                '1. TRY GET AND SET CLIENT
                Dim client As DispatchGateClient = Nothing
                ' Client resolution tries, in order, the caller's client RID, then the account
                ' number, then the payment-by company name; a RID of 0 or less goes straight to
                ' the account number.
                If (dgJob.jobClientRID > 0) Then
                    '!! By the time we get here any original client may no longer be the use job client RID
                    '   so we try first to validate client with original client RID and bail if it fails
                    client = GetClientDetailsByClientRID(dgJob.jobClientRID)
                    ' A RID that matches no row is not an error; resolution carries on with the
                    ' account number and payment-by paths below.
                    If (client Is Nothing) Then
                        DispatchGateJobLogging.LogMessage("Getting client by clientRID [{1}] returned no result proceeding to check account number ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobClientRID)
                        ' The caller's RID names no client, so step 5 takes the resolved client's.
                        dgJob.jobClientRID = 0
                    End If
                End If

                ' Reached both when no RID was given and when the RID lookup found nothing.
                If (client Is Nothing) Then

                    'At this point it has not been possible to resolve the client
                    If (Not String.IsNullOrEmpty(dgJob.jobAccountNumber)) Then
                        'We can attempt to lookup the client with account number
                        client = GetClientDetailsByAccount(dgJob.jobAccountNumber)
                        ' Without AllowBlankClient an unknown account number ends the call here,
                        ' before GetNextJobNumber, so no job number is consumed.
                        If (client Is Nothing) Then
                            'The supplied account number is invalid
                            If (dgJob.AllowBlankClient = False) Then
                                Return New DGJobReply(DGJobResult.InvalidAccount, String.Format("Account number [{0}] not found", dgJob.jobAccountNumber))
                            Else
                                'ALready confirmed its OK to allow a missing client
                                client = New DispatchGateClient
                                ' From here the later steps read fields from an empty
                                ' DispatchGateClient, so the payment-by, address, notes, vehicle
                                ' and dispatch centre defaults take whatever values that new
                                ' object starts with.
                                DispatchGateJobLogging.LogMessage("Allow missing account number [{0}] ({1})", DispatchGateJobLogging.LogSeverity.Information, dgJob.jobAccountNumber, System.Reflection.MethodBase.GetCurrentMethod.Name)
                            End If
                        Else
                            'Client was found by account number
                        End If
                    Else
                        'we only have a payment by client name to lookup
                        If (Not String.IsNullOrEmpty(dgJob.jobPaymentBy)) Then
                            ' Reached only when there is no RID match and no account number; the
                            ' first row returned for the company name is used.
                            client = GetClientDetailsByCompany(dgJob.jobPaymentBy)
                            If (client Is Nothing) Then
                                'The supplied payment by client name is invalid
                                If (dgJob.AllowBlankClient = False) Then
                                    ' As on the account path, this return comes before job number
                                    ' reservation.
                                    Return New DGJobReply(DGJobResult.InvalidPaymentBy, String.Format("Payment by client [{0}] not found", dgJob.jobPaymentBy))
                                Else
                                    'ALready confirmed its OK to allow a missing client
                                    client = New DispatchGateClient
                                    DispatchGateJobLogging.LogMessage("Allow missing payment by client [{0}] ({1})", DispatchGateJobLogging.LogSeverity.Information, dgJob.jobPaymentBy, System.Reflection.MethodBase.GetCurrentMethod.Name)
                                End If
                            Else
                                'Client was found by name
                            End If
                        Else
                            'No payment by was supplied
                            If (dgJob.AllowBlankClient = False) Then
                                ' With no RID match, no account number and no payment-by, the only
                                ' way forward is AllowBlankClient; otherwise MissingPaymentBy is
                                ' returned.
                                DispatchGateJobLogging.LogMessage("Out of here! ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name)
                                Return New DGJobReply(DGJobResult.MissingPaymentBy, String.Format("Payment by client was null or empty"))
                            Else
                                client = New DispatchGateClient
                                DispatchGateJobLogging.LogMessage("Allow blank account number and blank payment by client ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name)
                            End If
                        End If
                    End If
                Else
                    'Client was found using client RID
                End If

                'Record chosen client data 
                DispatchGateJobLogging.LogMessage("Client RID [{1}] account number [{2}] company name [{3}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, client.cliClientRID, client.cliAccountNumber, client.cliCompany)


                '============================================================================================
                '2. JOB NUMBER
                dgJob.jobJobNumber = GetNextJobNumber()
                ' GetNextJobNumber signals failure with -1 (Lock row not updated), -2 (no Lock
                ' row) or -3 (error after retries), all caught by this test. Once it succeeds the
                ' Lock row has already been advanced, and later early returns, such as no options,
                ' do not give the number back.
                If (dgJob.jobJobNumber <= 0) Then
                    DispatchGateJobLogging.LogMessage("Unable to get a valid next job number ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name)
                    Return New DGJobReply(DGJobResult.FailedGetJobNumber, "Failed to get the next available job number")
                Else
                    DispatchGateJobLogging.LogMessage("Job job number [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobJobNumber)
                End If

                '============================================================================================
                '4. PAYMENT BY
                'Only use client payment by if not supplied
                If (String.IsNullOrEmpty(dgJob.jobPaymentBy)) Then
                    ' A caller-supplied payment-by wins; only an empty value is taken from the
                    ' resolved client's company.
                    dgJob.jobPaymentBy = client.cliCompany
                End If
                DispatchGateJobLogging.LogMessage("Job payment by [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobPaymentBy)


                '============================================================================================
                '3. EMAIL STATUS
                If (dgJob.jobEmailStatus = DispatchGateEnums.EmailStatus.NoEmail AndAlso client.cliSendEmail = True) Then
                    'Force email status to pending send since its not set and client wants us to send
                    dgJob.jobEmailStatus = DispatchGateEnums.EmailStatus.SendEmail
                End If
                ' The email status rule above only moves NoEmail to SendEmail when the client has
                ' cliSendEmail set; any other status from the caller is kept as given.
                DispatchGateJobLogging.LogMessage("Job email status [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, System.Enum.Parse(GetType(DispatchGateEnums.EmailStatus), dgJob.jobEmailStatus.ToString).ToString)


                '============================================================================================
                '5. CLIENT RID
                'It has not been passed so we set this data
                If (dgJob.jobClientRID.Equals(0)) Then
                    dgJob.jobClientRID = client.cliClientRID
                End If
                DispatchGateJobLogging.LogMessage("Job client RID [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobClientRID)

                '============================================================================================
                '5. TRY GET AND SET OPTIONS
                Dim options As DispatchGateOptions = GetOptions()
                ' GetOptions returns Nothing only when the Options table has no row; a database
                ' failure it cannot retry is thrown instead and leaves AddNewJob without a reply.
                If (options Is Nothing) Then
                    DispatchGateJobLogging.LogMessage("Unable to get options ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name)
                    Return New DGJobReply(DGJobResult.NoOptions, "Failed to get options")
                End If

                '============================================================================================
                '6. AUTO ADD BOOKED BY CLIENT ADDRESS TO FROM OR TO CLIENT 
                Dim emailAddress As String = String.Empty 'Set if we find a client to auto add
                ' Stays 0 unless step 6 copies the client's details into the From or To side; step
                ' 10 passes it to GetZone, so when the caller supplied the address the zone lookup
                ' uses RID 0.
                Dim zoneClientRID As Integer
                '0=None 1=From 2=To
                Select Case options.optClientDetails
                    ' The copy is all or nothing: it happens only when every one of the eleven
                    ' From fields is empty, so a single filled field such as a contact name keeps
                    ' the client's address out. emailAddress is captured only when the copy
                    ' happens.
                    Case DispatchGateEnums.ClientSource.FromClient
                        If (String.IsNullOrEmpty(dgJob.jobFromAddressLine1) AndAlso String.IsNullOrEmpty(dgJob.jobFromAddressLine2) AndAlso String.IsNullOrEmpty(dgJob.jobFromCity) AndAlso String.IsNullOrEmpty(dgJob.jobFromClient) AndAlso String.IsNullOrEmpty(dgJob.jobFromContactMob) AndAlso String.IsNullOrEmpty(dgJob.jobFromContactName) AndAlso String.IsNullOrEmpty(dgJob.jobFromContactTel) AndAlso String.IsNullOrEmpty(dgJob.jobFromSuburb) AndAlso String.IsNullOrEmpty(dgJob.jobFromCountry) AndAlso String.IsNullOrEmpty(dgJob.jobFromPostCode) AndAlso String.IsNullOrEmpty(dgJob.jobFromState)) Then
                            dgJob.jobFromAddressLine1 = client.cliPhysicalAddress1
                            dgJob.jobFromAddressLine2 = client.cliPhysicalAddress2
                            dgJob.jobFromCity = client.cliPhysicalCity
                            dgJob.jobFromClient = client.cliCompany
                            dgJob.jobFromContactMob = client.cliContactMobile
                            dgJob.jobFromContactName = client.cliContact
                            dgJob.jobFromContactTel = client.cliContactTel
                            dgJob.jobFromSuburb = client.cliSuburb1
                            zoneClientRID = client.cliClientRID
                            dgJob.jobFromCountry = client.cliCountry1
                            dgJob.jobFromPostCode = client.cliPostCode1
                            dgJob.jobFromState = client.cliState1
                            emailAddress = client.cliEmail
                            DispatchGateJobLogging.LogMessage("Copied client RID [{1}] details to [From] address fields ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, client.cliClientRID)
                        End If
                    ' Same all-or-nothing rule as FromClient, applied to the eleven To fields.
                    Case DispatchGateEnums.ClientSource.ToClient
                        If (String.IsNullOrEmpty(dgJob.jobToAddressLine1) AndAlso String.IsNullOrEmpty(dgJob.jobToAddressLine2) AndAlso String.IsNullOrEmpty(dgJob.jobToCity) AndAlso String.IsNullOrEmpty(dgJob.jobToClient) AndAlso String.IsNullOrEmpty(dgJob.jobToContactMob) AndAlso String.IsNullOrEmpty(dgJob.jobToContactName) AndAlso String.IsNullOrEmpty(dgJob.jobToContactTel) AndAlso String.IsNullOrEmpty(dgJob.jobToSuburb) AndAlso String.IsNullOrEmpty(dgJob.jobToCountry) AndAlso String.IsNullOrEmpty(dgJob.jobToPostCode) AndAlso String.IsNullOrEmpty(dgJob.jobToState)) Then
                            dgJob.jobToAddressLine1 = client.cliPhysicalAddress1
                            dgJob.jobToAddressLine2 = client.cliPhysicalAddress2
                            dgJob.jobToCity = client.cliPhysicalCity
                            dgJob.jobToClient = client.cliCompany
                            dgJob.jobToContactMob = client.cliContactMobile
                            dgJob.jobToContactName = client.cliContact
                            dgJob.jobToContactTel = client.cliContactTel
                            dgJob.jobToSuburb = client.cliSuburb1
                            zoneClientRID = client.cliClientRID
                            dgJob.jobToCountry = client.cliCountry1
                            dgJob.jobToPostCode = client.cliPostCode1
                            dgJob.jobToState = client.cliState1
                            emailAddress = client.cliEmail
                            DispatchGateJobLogging.LogMessage("Copied client RID [{1}] details to [To] address fields ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, client.cliClientRID)
                        End If
                    ' Any other setting copies nothing, leaving emailAddress empty and
                    ' zoneClientRID at 0.
                    Case Else
                        'Nothing - It should never get here
                End Select

                '============================================================================================
                '7. AUTO ADD EMAIL ADDRESS 
                If (String.IsNullOrEmpty(dgJob.jobEmailAddress)) Then
                    'Client address set the email address above
                    Select Case options.optClientEmailAddress
                        ' Either side setting takes emailAddress as captured in step 6, whichever
                        ' side was copied there; when step 6 copied nothing the job's email
                        ' address stays empty. For example optClientEmailAddress FromClient with
                        ' optClientDetails ToClient still picks up the client email after a To
                        ' copy.
                        Case DispatchGateEnums.ClientSource.FromClient, DispatchGateEnums.ClientSource.ToClient
                            dgJob.jobEmailAddress = emailAddress
                        Case Else
                            dgJob.jobEmailAddress = String.Empty
                    End Select
                    DispatchGateJobLogging.LogMessage("Job email address [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobEmailAddress)
                End If

                '============================================================================================
                '8. AUTO ADD CLIENT ADDRESS TO NOTES
                If (options.optClientsDetailsToNotes = True AndAlso String.IsNullOrEmpty(dgJob.jobNotes)) Then
                    ' Notes are replaced only when empty, using the resolved client's FullAddress
                    ' rather than the job's From or To fields.
                    dgJob.jobNotes = client.FullAddress
                    DispatchGateJobLogging.LogMessage("Copied client RID [{1}] details to [Job Notes] field ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, client.cliClientRID)
                End If

                '============================================================================================
                '9. FULL ADDRESS
                If (String.IsNullOrEmpty(dgJob.jobSiteAddress)) Then
                    ' Runs after step 6, so FromAddress or ToAddress already include any client
                    ' details copied there; a caller-supplied site address is left alone.
                    Select Case options.optFullAddress
                        Case DispatchGateEnums.ClientSource.FromClient
                            dgJob.jobSiteAddress = dgJob.FromAddress.Trim
                            DispatchGateJobLogging.LogMessage("Copied [From] address details to [Site Address] field ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name)
                        Case DispatchGateEnums.ClientSource.ToClient
                            dgJob.jobSiteAddress = dgJob.ToAddress.Trim
                            DispatchGateJobLogging.LogMessage("Copied [To] address details to [Site Address] field ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name)
                        Case Else
                            'Nothing
                    End Select
                End If

                '============================================================================================
                '10. AUTO SET ZONE FROM ALL ADDRESSES CLIENT
                Select Case options.optZoneDetails
                    ' In this branch the zone always comes from the client row for zoneClientRID;
                    ' GetZone returns 0 for a missing row or a null zone.
                    Case DispatchGateJobEnums.ZoneDetailsType.All, DispatchGateJobEnums.ZoneDetailsType.ClientOnly
                        dgJob.jobZonRID = GetZone(zoneClientRID)
                    Case Else
                        ' Any other setting clears a zone RID the caller may have supplied.
                        dgJob.jobZonRID = 0
                End Select
                DispatchGateJobLogging.LogMessage("Job zone RID [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobZonRID)

                '============================================================================================
                '11. COST
                If (options.optJRAutoCost = True) Then
                    ' An explicit non-zero cost from the caller is never replaced. The lookup uses
                    ' jobClientRID, the caller's RID when it names a client, else the resolved
                    ' client's.
                    If (dgJob.jobCost.Equals(Decimal.Zero)) Then
                        dgJob.jobCost = GetCost(dgJob.jobClientRID, dgJob.jobType)
                    End If
                End If
                DispatchGateJobLogging.LogMessage("Job cost [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobCost.ToString("G"))

                '============================================================================================
                '12. REQUIRED TIME
                If (options.optCalcJobResponseTime = True) Then
                    ' Response time comes from the job type's row in minutes and is counted from
                    ' currentDate: at 10:15 with 30 minutes, jobDTRequired becomes 10:45. A result
                    ' of 0, from an unknown type or a null time, keeps the caller's jobDTRequired.
                    Dim responseTimeMins As Integer = GetResponseTime(dgJob.jobType)
                    If (responseTimeMins > 0) Then
                        dgJob.jobDTRequired = currentDate.AddMinutes(responseTimeMins)
                    End If
                    DispatchGateJobLogging.LogMessage("Job response time [{1}] date required [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, responseTimeMins, dgJob.jobDTRequired.GetValueOrDefault().ToString("s"))
                End If

                '============================================================================================
                '13. LEAD TIME
                If (options.optCalcLeadTime = True) Then
                    ' Stays 0 when the setting names neither side or the chosen side's suburb is
                    ' empty.
                    Dim leadTimeMins As Integer
                    Select Case options.optSuburbLeadtime
                        Case DispatchGateEnums.ClientSource.FromClient
                            If (Not String.IsNullOrEmpty(dgJob.jobFromSuburb)) Then
                                leadTimeMins = GetLeadTime(dgJob.jobFromSuburb)
                            End If
                        Case DispatchGateEnums.ClientSource.ToClient
                            If (Not String.IsNullOrEmpty(dgJob.jobToSuburb)) Then
                                leadTimeMins = GetLeadTime(dgJob.jobToSuburb)
                            End If
                        Case Else
                            leadTimeMins = 0
                    End Select

                    ' Dispatch time counts back from the required time, or from currentDate when
                    ' none is set: required 10:45 with a 20 minute lead gives 10:25, and a zero
                    ' lead makes dispatch equal the required time.
                    dgJob.jobDTDispatch = dgJob.jobDTRequired.GetValueOrDefault(currentDate).AddMinutes(-leadTimeMins)
                    DispatchGateJobLogging.LogMessage("Job lead time [{1}] date dispatch [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, leadTimeMins, dgJob.jobDTDispatch.GetValueOrDefault().ToString("s"))
                End If

                '============================================================================================
                '14. VEHICLE DEFAULT AND SET STATUS
                '-----------------------------------
                'Vehicle is already assigned if client vehicle was added
                'Otherwise client Default vehicles are not needed, we set them here
                Select Case dgJob.ClientDefaultVehicle
                    ' Default1 and Default2 take the client's first or second default vehicle and
                    ' ask for Dispatch status; any other value leaves the caller's vehicle and
                    ' status as they are, and step 14a can still lower Dispatch to NewJob.
                    Case DispatchGateEnums.ClientVehicle.Default1
                        dgJob.jobVehicle = client.cliDefaultVehicle
                        dgJob.jobSusRID = DispatchGateEnums.JobStatus.Dispatch

                    Case DispatchGateEnums.ClientVehicle.Default2
                        dgJob.jobVehicle = client.cliDefaultVehicle2
                        dgJob.jobSusRID = DispatchGateEnums.JobStatus.Dispatch

                End Select
                DispatchGateJobLogging.LogMessage("Job vehicle [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobVehicle)

                '============================================================================================
                '14a. SET JOB STATUS
                If (String.IsNullOrEmpty(dgJob.jobVehicle)) Then
                    ' A job with no vehicle always starts as NewJob, whatever status the caller or
                    ' step 14 chose.
                    dgJob.jobSusRID = DispatchGateEnums.JobStatus.NewJob
                Else
                    ' A named vehicle keeps the chosen status only when VehicleHasDevice finds the
                    ' device field its engine type needs; otherwise the job drops to NewJob.
                    If (Not VehicleHasDevice(dgJob.jobVehicle)) Then
                        dgJob.jobSusRID = DispatchGateEnums.JobStatus.NewJob
                    End If
                End If
                ' Only a Dispatch status copies jobDTNewJob into jobDTPendingDispatch; this method
                ' does not set jobDTNewJob itself, so the value comes from the caller's record.
                Select Case dgJob.jobSusRID
                    'Set job status here to 2 "Pending Dispatch" if not set from client or options for use 'Email'
                    Case DispatchGateEnums.JobStatus.Dispatch
                        dgJob.jobDTPendingDispatch = dgJob.jobDTNewJob
                End Select

                DispatchGateJobLogging.LogMessage("Job status [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, System.Enum.Parse(GetType(DispatchGateEnums.JobStatus), dgJob.jobSusRID.ToString).ToString)

                '============================================================================================
                '15. DURATION MINS
                '------------------
                'Get duration with preference to client defined duration, then default option
                If (dgJob.Duration > 0) Then
                    ' A positive job Duration wins over the options default: required 10:45 with
                    ' Duration 60 gives an end time of 11:45. With neither positive, jobDTEndTime
                    ' keeps the caller's value.
                    dgJob.jobDTEndTime = dgJob.jobDTRequired.GetValueOrDefault(currentDate).AddMinutes(dgJob.Duration)
                Else
                    If (options.optJobDuration > 0) Then
                        dgJob.jobDTEndTime = dgJob.jobDTRequired.GetValueOrDefault(currentDate).AddMinutes(options.optJobDuration)
                    End If
                End If
                DispatchGateJobLogging.LogMessage("Job duration [{1}] options default duration [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.Duration, options.optJobDuration)

                'The job end time cannot be < than the job required time so if it is fix it
                If (dgJob.jobDTEndTime.GetValueOrDefault() < dgJob.jobDTRequired.GetValueOrDefault) Then
                    ' Unset times compare as DateTime.MinValue, so an unset end time with a set
                    ' required time takes the required time, while two unset times leave the end
                    ' time unset.
                    dgJob.jobDTEndTime = dgJob.jobDTRequired
                End If
                DispatchGateJobLogging.LogMessage("Job required time [{1}] end time [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobDTRequired.GetValueOrDefault().ToString("s"), dgJob.jobDTEndTime.GetValueOrDefault().ToString("s"))

                '============================================================================================
                '16. AUTO WARNINGS
                If (options.optUseWarnings = True) Then
                    ' The field names passed here are those GetOptions resolved through
                    ' GetAcardaFieldSource; an empty name makes GetAndSetWarningsText log and
                    ' change nothing.
                    GetAndSetWarningsText(options.WarningsSearchFieldName, options.WarningsTargetFieldName, options.optWarningsSearchPrecision)
                End If

                '============================================================================================
                '17. SET DISPATCH CENTRE RID based on user preference for client dispatch centre and the locked dispatch centre
                If (options.optUseDispatchCentre = True AndAlso dgJob.UseClientDispatchCentre = True) Then
                    ' The client's dispatch centre is used only when both the option and the job's
                    ' UseClientDispatchCentre flag are set.
                    dgJob.jobDispatchCentreRID = client.cliDispatchCentreRID
                End If
                ' DispatchCentreLockId acts as a floor: a job centre of 0 with lock 1 becomes 1,
                ' while 3 stays 3. GetOptions only fills the lock from the Lock table when
                ' optUseDispatchCentre is set.
                If (dgJob.jobDispatchCentreRID < options.DispatchCentreLockId) Then
                    dgJob.jobDispatchCentreRID = options.DispatchCentreLockId
                End If
                DispatchGateJobLogging.LogMessage("Job dispatch centre [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobDispatchCentreRID)

                '============================================================================================
                ' Kept across retries, so a retry after the insert succeeded does not insert again.
                Dim rowsCount As Integer
                ' Each pass builds a fresh adapter, connection, table and row; only rowsCount,
                ' retryCount and the values already in dgJob carry over from a failed pass.
                Do
                    Try
                        'Insert the job into DB
                        Using jobsTableAdapter As New DispatcherDSTableAdapters.JobsTableAdapter

                            jobsTableAdapter.Connection = DispatcherConn

                            'Add record to the db and update it with the tables values
                            Dim dtJobs As New DispatcherDS.JobsDataTable
                            Dim dtRowJobs As DispatcherDS.JobsRow
                            ' The row is added to the table before SyncJobsRecordData fills it, so
                            ' it is in the Added state and the adapter's Update issues an insert
                            ' for it.
                            dtRowJobs = dtJobs.NewJobsRow()
                            dtJobs.AddJobsRow(dtRowJobs)
                            dtRowJobs.SyncJobsRecordData(dgJob)

                            ' On a retry after a successful insert rowsCount is already positive,
                            ' so only the RID read-back and the status history run again.
                            If (rowsCount = 0) Then rowsCount = jobsTableAdapter.Update(dtJobs)
                            If (rowsCount > 0) Then
                                ' The new RID is read back by the job number just reserved; when
                                ' no row is found GetValueOrDefault gives 0 and the call returns
                                ' Failed.
                                dgJob.jobJobRID = jobsTableAdapter.GetJobRIDByJobNumber(dgJob.jobJobNumber).GetValueOrDefault(0)
                                If (dgJob.jobJobRID > 0) Then
                                    'record status history for the new job
                                    Using statusHistoryTableAdapter As New DispatcherDSTableAdapters.StatusHistoryTableAdapter
                                        ' History gets its own Try so a failed history insert is
                                        ' only logged and the job is still reported as created.
                                        statusHistoryTableAdapter.Connection = DispatcherConn
                                        Try
                                            ' The history row records the status the job was saved
                                            ' with and currentDate, the same timestamp the job's
                                            ' computed times were based on.
                                            If (statusHistoryTableAdapter.Insert(dgJob.jobJobRID, dgJob.jobSusRID, currentDate, modDispatchGateUtilities.FormatMax("{0} created new job", 255, m_UserName)) <= 0) Then
                                                DispatchGateJobLogging.LogMessage("Failed to insert status history for job RID [{1}] job number [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobJobRID, dgJob.jobJobNumber)
                                            End If
                                        Catch ex As Exception
                                            DispatchGateJobLogging.LogMessage("Error occurred inserting status history [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, ex.Message)
                                        End Try
                                    End Using
                                Else
                                    Return New DGJobReply(DGJobResult.Failed, "Failed to retreive new job RID from database")
                                End If
                            Else
                                Return New DGJobReply(DGJobResult.Failed, "Failed to insert new job record into database")
                            End If
                        End Using
                        DispatchGateJobLogging.LogMessage("Job created successful for job RID [{1}] job number [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dgJob.jobJobRID, dgJob.jobJobNumber)
                        Return New DGJobReply(DGJobResult.Success, String.Empty)
                    Catch ex As Exception
                        ' retryCount counts failures across all passes and HandledException gets
                        ' it to decide whether another pass runs; when it declines, the reply is
                        ' Failed even if the insert itself had already succeeded.
                        retryCount += 1
                        If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                            Continue Do
                        Else
                            Return New DGJobReply(DGJobResult.Failed, "Failed to insert new job record into database")
                        End If
                    End Try
                Loop
            End If
        End SyncLock
    End Function

    ''' <summary>
    ''' Returns the first row for the job number as a new DispatchGateJobRecord, or Nothing when no
    ''' row exists. Database errors are retried while HandledException allows, then wrapped in a
    ''' DispatchGateJobException with DataError.
    ''' </summary>
    Friend Function GetJobDetail(ByVal jobNumber As Integer) As DispatchGateJobRecord
        Dim job As DispatchGateJobRecord = Nothing
        Dim retryCount As Integer
        SyncLock thisLock
            Do
                Try
                    Using jobsTableAdapter As New DispatcherDSTableAdapters.JobsTableAdapter
                        jobsTableAdapter.Connection = DispatcherConn
                        Dim jobsDT As New DispatcherDS.JobsDataTable
                        jobsTableAdapter.FillByJobNumber(jobsDT, jobNumber)
                        If (jobsDT.Rows.Count > 0) Then
                            job = New DispatchGateJobRecord(CType(jobsDT.Rows(0), DispatcherDS.JobsRow))
                        End If
                    End Using
                    Exit Do
                Catch ex As Exception
                    retryCount += 1
                    If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                        Continue Do
                    Else
                        Throw New DispatchGateJobException(DGJErrorCode.DataError, "Failed retrieving job record from database", ex)
                    End If
                End Try
            Loop
            Return job
        End SyncLock
    End Function

    ''' <summary>
    ''' Writes the caller's record over the stored row found by jobJobRID. When the status differs
    ''' from the stored one it stamps that status's time field, sets jobDTLatestStatus and adds a
    ''' status history row; an unchanged status writes neither. These stamps change the caller's
    ''' record in place.
    ''' </summary>
    Friend Function UpdateJobDetail(ByVal jobDetail As DispatchGateJobRecord) As DGJobReply
        Dim retryCount As Integer
        ' The Nothing check runs before thisLock is taken, so it returns NoJobDetail without
        ' waiting on other calls.
        If (jobDetail Is Nothing) Then
            Return New DGJobReply(DGJobResult.NoJobDetail, "No job details were passed to update job detail")
        Else

            SyncLock thisLock

                With jobDetail

                    Do
                        Try
                            Dim susRID As Integer?
                            Using jobsTableAdapter As New DispatcherDSTableAdapters.JobsTableAdapter

                                jobsTableAdapter.Connection = DispatcherConn

                                Dim dtJobs As New DispatcherDS.JobsDataTable
                                ' A job RID with no stored row returns Failed without writing
                                ' anything.
                                jobsTableAdapter.FillByJobRID(dtJobs, .jobJobRID)
                                If (dtJobs.Rows.Count > 0) Then
                                    Dim dtRowJobs As DispatcherDS.JobsRow
                                    dtRowJobs = dtJobs.Rows(0)
                                    ' The stored status, read before the caller's values are
                                    ' synced in, is the basis for every changed-status test below.
                                    susRID = dtRowJobs.jobSusRID
                                    jobDetail.IsNewRecord = False
                                    Dim currentDate As DateTime = modDispatchGateUtilities.DateNowZeroSeconds
                                    'Always set latest status date time if status changed
                                    If (Not .jobSusRID.Equals(susRID.GetValueOrDefault())) Then

                                        'Always force the latest status date time stamps if status changed
                                        Select Case .jobSusRID
                                            ' Example: stored NewJob and incoming Accepted stamps
                                            ' only jobDTJobAccepted with currentDate; the other
                                            ' status time fields keep the caller's values.
                                            Case DispatchGateEnums.JobStatus.NewJob : .jobDTNewJob = currentDate
                                            Case DispatchGateEnums.JobStatus.Dispatch : .jobDTPendingDispatch = currentDate
                                            Case DispatchGateEnums.JobStatus.Received : .jobDTJobReceived = currentDate
                                            ' Declined has no time field of its own, but the
                                            ' status change still sets jobDTLatestStatus and
                                            ' writes history.
                                            Case DispatchGateEnums.JobStatus.Declined
                                                'Nothing for optSet_DT_Updated with Sending
                                            Case DispatchGateEnums.JobStatus.Accepted : .jobDTJobAccepted = currentDate
                                            Case DispatchGateEnums.JobStatus.Started
                                                ' jobDTJobStarted is set first so the response time
                                                ' below measures from jobDTNewJob to this moment.
                                                .jobDTJobStarted = currentDate
                                                'Recalculate job response time if option set
                                                Dim options As DispatchGateOptions = GetOptions()
                                                ' The options are read again here, on each change to
                                                ' Started, since this method loads no options
                                                ' otherwise.
                                                If (options.optCalcResponseTime = True) Then
                                                    Dim newTime = .jobDTNewJob
                                                    Dim startTime = .jobDTJobStarted
                                                    If (newTime.HasValue AndAlso startTime.HasValue) Then
                                                        ' TimeSpan.ToString gives the elapsed time as text:
                                                        ' new 10:00 and started 10:25 store "00:25:00", and
                                                        ' a span over a day includes a day count such as
                                                        ' "1.02:00:00". Either time unset leaves
                                                        ' jobResponseTime as it was.
                                                        Dim ts As TimeSpan = startTime.Value.Subtract(newTime.Value)
                                                        .jobResponseTime = ts.ToString
                                                    End If
                                                End If
                                            Case DispatchGateEnums.JobStatus.Complete : .jobDTJobComplete = currentDate
                                            Case DispatchGateEnums.JobStatus.Closed : .jobDTJobClosed = currentDate
                                        End Select
                                        ' The latest status time uses DateNow, not the
                                        ' DateNowZeroSeconds value stamped into the per-status
                                        ' fields.
                                        .jobDTLatestStatus = modDispatchGateUtilities.DateNow()
                                    End If

                                    ' The caller's values are copied onto the loaded row, so
                                    ' Update sends a change for the existing row rather than an
                                    ' insert.
                                    dtRowJobs.SyncJobsRecordData(jobDetail)
                                    ' A row count of 0 means nothing was written and returns
                                    ' Failed.
                                    Dim rowsCount As Integer = jobsTableAdapter.Update(dtJobs)
                                    If (rowsCount > 0) Then
                                        ' Compared again with the stored status, so history is
                                        ' written only after a successful update that changed the
                                        ' status.
                                        If (Not .jobSusRID.Equals(susRID.GetValueOrDefault())) Then
                                            'record status history for the changed status
                                            Using statusHistoryTableAdapter As New DispatcherDSTableAdapters.StatusHistoryTableAdapter
                                                statusHistoryTableAdapter.Connection = DispatcherConn
                                                ' A failed history insert is only logged; the update
                                                ' is still reported as successful.
                                                Try
                                                    If (statusHistoryTableAdapter.Insert(.jobJobRID, .jobSusRID, currentDate, modDispatchGateUtilities.FormatMax("{0} updated status", 255, m_UserName)) <= 0) Then
                                                        DispatchGateJobLogging.LogMessage("Failed to insert status history for updated job RID [{1}] job number [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, .jobJobRID, .jobJobNumber)
                                                    End If
                                                Catch ex As Exception
                                                    DispatchGateJobLogging.LogMessage("Error occurred inserting status history [{1}] for updated job RID [{2}] job number [{3}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, ex.Message, .jobJobRID, .jobJobNumber)
                                                End Try
                                            End Using
                                        End If
                                    Else
                                        Return New DGJobReply(DGJobResult.Failed, "Failed to update job record into database")
                                    End If
                                Else
                                    Return New DGJobReply(DGJobResult.Failed, "Failed to update job record into database")
                                End If
                            End Using
                            DispatchGateJobLogging.LogMessage("Job update successful for job RID [{1}] job number [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, .jobJobRID, .jobJobNumber)
                            Return New DGJobReply(DGJobResult.Success, String.Empty)
                        Catch ex As Exception
                            ' A retry reloads the row; if an earlier pass already stored the new
                            ' status, the status now matches, so no second time stamp or history
                            ' row is written.
                            retryCount += 1
                            If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                                Continue Do
                            Else
                                Return New DGJobReply(DGJobResult.Failed, "Failed to update job record into database")
                            End If
                        End Try
                    Loop
                End With
            End SyncLock

        End If
    End Function

#End Region

#Region "DB data access"

    ''' <summary>
    ''' Returns the first row the account-number query yields as a DispatchGateClient, Nothing when
    ''' no row matches, and throws DispatchGateJobException once HandledException stops the retries.
    ''' </summary>
    Private Function GetClientDetailsByAccount(ByVal accountNumber As String) As DispatchGateClient
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.ClientsTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dtClients As New DispatcherDS.ClientsDataTable
                    ta.FillByAccountNumberDesc(dtClients, accountNumber)
                    If (dtClients.Rows.Count > 0) Then
                        ' Returning from inside Using still disposes the adapter.
                        Return New DispatchGateClient(CType(dtClients.Rows(0), DispatcherDS.ClientsRow))
                    Else
                        Return Nothing
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving client details by account number", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Same pattern as GetClientDetailsByAccount, looking up by company name; AddNewJob passes
    ''' jobPaymentBy here.
    ''' </summary>
    Private Function GetClientDetailsByCompany(ByVal paymentBy As String) As DispatchGateClient
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.ClientsTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dtClients As New DispatcherDS.ClientsDataTable
                    ta.FillByCompanyDesc(dtClients, paymentBy)
                    If (dtClients.Rows.Count > 0) Then
                        Return New DispatchGateClient(CType(dtClients.Rows(0), DispatcherDS.ClientsRow))
                    Else
                        Return Nothing
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving client details by company", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Same pattern, looking up by client RID.
    ''' </summary>
    Private Function GetClientDetailsByClientRID(ByVal clientRID As Integer) As DispatchGateClient
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.ClientsTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dtClients As New DispatcherDS.ClientsDataTable
                    ta.FillByClientRID(dtClients, clientRID)
                    If (dtClients.Rows.Count > 0) Then
                        Return New DispatchGateClient(CType(dtClients.Rows(0), DispatcherDS.ClientsRow))
                    Else
                        Return Nothing
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving client details by record index", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Reads the first Lock row, adds one to locLastJobNumber and writes it back, returning the new
    ''' value: a stored 1041 gives job 1042. Failures come back as negative numbers instead of
    ''' exceptions: -1 when Update changes no row, -2 when the Lock table is empty, -3 when retries
    ''' are exhausted.
    ''' </summary>
    Private Function GetNextJobNumber() As Integer
        Dim retryCount As Integer
        Dim jobNumber As Integer?
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.LockTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.LockDataTable
                    ta.Fill(dt)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.LockRow = CType(dt.Rows(0), DispatcherDS.LockRow)
                        dr.locLastJobNumber += 1
                        ' The number is handed out only when the write-back reports an affected
                        ' row.
                        If (ta.Update(dt) <> 0) Then
                            jobNumber = dr.locLastJobNumber
                        Else
                            jobNumber = -1
                        End If
                    Else
                        jobNumber = -2
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    DispatchGateJobLogging.LogMessage("Error thrown getting next job number [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, ex.Message)
                    jobNumber = -3
                    Exit Do
                End If
            End Try
        Loop
        ' Every path sets jobNumber before leaving the loop, so GetValueOrDefault returns that
        ' value.
        Return jobNumber.GetValueOrDefault()
    End Function

    ''' <summary>
    ''' Wraps the first Options row and adds derived values: the three warnings field IDs are turned
    ''' into field names through AcardaLib, and DispatchCentreLockId is read only when
    ''' optUseDispatchCentre is set. Returns Nothing when the table has no row.
    ''' </summary>
    Private Function GetOptions() As DispatchGateOptions
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.OptionsTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.OptionsDataTable
                    ta.Fill(dt)
                    If (dt.Rows.Count > 0) Then
                        Dim opts As DispatcherDS.OptionsRow = CType(dt.Rows(0), DispatcherDS.OptionsRow)
                        Dim options As New DispatchGateOptions(opts)
                        If (options IsNot Nothing) Then
                            ' Each name lookup has its own retry loop; if one finally throws, this
                            ' Catch counts it against GetOptions' own retries, and a retry repeats
                            ' the whole options read.
                            options.WarningsFromFieldName = GetAcardaFieldSource(options.optWarningsFromField)
                            options.WarningsSearchFieldName = GetAcardaFieldSource(options.optWarningsSearchField)
                            options.WarningsTargetFieldName = GetAcardaFieldSource(options.optWarningsTargetField)
                            If (options.optUseDispatchCentre = True) Then
                                options.DispatchCentreLockId = GetDispatchCentreLockId()
                            End If
                        End If
                        Return options
                    Else
                        Return Nothing
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving options", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Returns the trimmed field name for the ID, or an empty string when there is no row or the
    ''' name is null; an empty search or target name makes GetAndSetWarningsText skip the warnings.
    ''' </summary>
    Private Function GetAcardaFieldSource(ByVal fieldID As Integer) As String
        Dim retryCount As Integer
        Do
            Try
                Using ta As New AcardaLibDSTableAdapters.acardaFieldSourceTableAdapter
                    ' The only lookup that uses AcardaLibConn.
                    ta.Connection = AcardaLibConn
                    Dim dtAcardaFieldSource As New AcardaLibDS.acardaFieldSourceDataTable
                    ta.FillByFieldID(dtAcardaFieldSource, fieldID)
                    If (dtAcardaFieldSource.Rows.Count > 0) Then
                        Dim fieldSourceRow As AcardaLibDS.acardaFieldSourceRow = CType(dtAcardaFieldSource.Rows(0), AcardaLibDS.acardaFieldSourceRow)
                        If (Not fieldSourceRow.IsfsrFieldNameNull) Then
                            Return fieldSourceRow.fsrFieldName.Trim
                        Else
                            Return String.Empty
                        End If
                    Else
                        Return String.Empty
                    End If

                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving acarda field source", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Returns the client's cliZonRID, or 0 for a missing row or a null zone; AddNewJob calls it
    ''' with 0 when no client details were copied.
    ''' </summary>
    Private Function GetZone(ByVal zoneClientRID As Integer) As Integer
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.ClientsTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.ClientsDataTable
                    ta.FillByClientRID(dt, zoneClientRID)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.ClientsRow = CType(dt.Rows(0), DispatcherDS.ClientsRow)
                        If (Not dr.IscliZonRIDNull) Then
                            Return dr.cliZonRID
                        Else
                            Return 0
                        End If
                    Else
                        Return 0
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving zone from client RID", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Client-specific pricing comes first and the job type's default amount is the fallback.
    ''' Example: a client price of 40.00 is used as is, while a missing or zero client price falls
    ''' back to the type amount, say 25.00. An empty job type returns 0 without any query.
    ''' </summary>
    Private Function GetCost(ByVal clientRID As Integer, ByVal jobType As String) As Decimal
        'Defaults as 0 which is OK, dont set cars  to be free
        Dim cost As Decimal

        'See that we got a jobType to search for
        If (Not String.IsNullOrEmpty(jobType)) Then
            'If we loaded a client and client RID
            If (clientRID > 0) Then
                'Try to get cost with client rid and type
                cost = GetClientCost(clientRID, jobType)
            End If

            ' A client price stored as exactly zero is treated like no price, so the type's
            ' default amount replaces it.
            If (cost.Equals(Decimal.Zero)) Then
                cost = GetDefaultCost(jobType)
            End If
        End If

        Return cost
    End Function

    ''' <summary>
    ''' Reads the first price row for the client and job type; a missing row or null amount gives
    ''' zero, which GetCost treats as no client price.
    ''' </summary>
    Private Function GetClientCost(ByVal clientRID As Integer, ByVal jobType As String) As Decimal
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.PriceJobTypeTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.PriceJobTypeDataTable
                    ta.FillByClientRIDJobType(dt, clientRID, jobType)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.PriceJobTypeRow = CType(dt.Rows(0), DispatcherDS.PriceJobTypeRow)
                        If (Not dr.IsprcAmountNull) Then
                            Return dr.prcAmount
                        Else
                            Return Decimal.Zero
                        End If
                    Else
                        Return Decimal.Zero
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving client cost", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Reads the type's default amount by type name; a missing row or null amount gives zero.
    ''' </summary>
    Private Function GetDefaultCost(ByVal jobType As String) As Decimal
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.TypesTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.TypesDataTable
                    ta.FillByTypeName(dt, jobType)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.TypesRow = CType(dt.Rows(0), DispatcherDS.TypesRow)
                        If (Not dr.IstypTypeAmountNull) Then
                            Return dr.typTypeAmount
                        Else
                            Return Decimal.Zero
                        End If
                    Else
                        Return Decimal.Zero
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving default cost", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Reads the type's response time in minutes by type name; a missing row or null value gives 0,
    ''' which AddNewJob treats as no required time to set.
    ''' </summary>
    Private Function GetResponseTime(ByVal jobType As String) As Integer
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.TypesTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.TypesDataTable
                    ta.FillByTypeName(dt, jobType)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.TypesRow = CType(dt.Rows(0), DispatcherDS.TypesRow)
                        If (Not dr.IstypResponseTimeNull) Then
                            Return dr.typResponseTime
                        Else
                            Return 0
                        End If
                    Else
                        Return 0
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving response time", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Reads the suburb's lead time in minutes by name; a missing row or null value gives 0, which
    ''' makes the dispatch time equal the required time.
    ''' </summary>
    Private Function GetLeadTime(ByVal suburb As String) As Integer
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.SuburbTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.SuburbDataTable
                    ta.FillBySuburbName(dt, suburb)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.SuburbRow = CType(dt.Rows(0), DispatcherDS.SuburbRow)
                        If (Not dr.IssubLeadTimeNull) Then
                            Return dr.subLeadTime
                        Else
                            Return 0
                        End If
                    Else
                        Return 0
                    End If

                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving lead time", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Looks up the vehicle by display name and checks that the field its engine type needs is
    ''' filled: MobileNG needs nothing, the scanner types a non-blank scanner ID, EMail a non-blank
    ''' email, SMS a non-blank mobile and the TCS terminals a terminal ID above 0. Every False
    ''' result logs a Fault naming the vehicle, and AddNewJob then drops the job to NewJob.
    ''' </summary>
    Private Function VehicleHasDevice(ByVal vehicle As String) As Boolean
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.VehiclesTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.VehiclesDataTable
                    ta.FillByDisplayName(dt, vehicle)
                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.VehiclesRow = CType(dt.Rows(0), DispatcherDS.VehiclesRow)
                        If (Not dr.IsvehEngineTypeNull) Then
                            Select Case dr.vehEngineType
                                ' MobileNG is the only engine type accepted with no extra field.
                                Case DispatchGateEnums.VehicleEngineType.MobileNG : Return True
                                Case DispatchGateEnums.VehicleEngineType.ScannerII
                                    If (Not dr.IsvehScannerIDNull AndAlso Not String.IsNullOrEmpty(dr.vehScannerID.Trim)) Then
                                        Return True
                                    Else
                                        DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no scannerII ID set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                                        Return False
                                    End If
                                Case DispatchGateEnums.VehicleEngineType.EMail
                                    If (Not dr.IsvehEmailNull AndAlso Not String.IsNullOrEmpty(dr.vehEmail.Trim)) Then
                                        Return True
                                    Else
                                        DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no email address set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                                        Return False
                                    End If

                                ' Terminal IDs are numeric here, so 0 counts as unset just like
                                ' null.
                                Case DispatchGateEnums.VehicleEngineType.TCS2Terminal, DispatchGateEnums.VehicleEngineType.TCS3Terminal, DispatchGateEnums.VehicleEngineType.TCS4Plus
                                    If (Not dr.IsvehTerminalIDNull AndAlso dr.vehTerminalID > 0) Then
                                        Return True
                                    Else
                                        DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no terminal ID set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                                        Return False
                                    End If
                                Case DispatchGateEnums.VehicleEngineType.ScannerIII
                                    If (Not dr.IsvehScannerIDNull AndAlso Not String.IsNullOrEmpty(dr.vehScannerID.Trim)) Then
                                        Return True
                                    Else
                                        DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no scanner ID set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                                        Return False
                                    End If
                                Case DispatchGateEnums.VehicleEngineType.SMS
                                    If (Not dr.IsvehMobileNull AndAlso Not String.IsNullOrEmpty(dr.vehMobile.Trim)) Then
                                        Return True
                                    Else
                                        DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no mobile number set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                                        Return False
                                    End If
                                Case DispatchGateEnums.VehicleEngineType.None
                                    DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no engine type set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                                    Return False

                                ' A value matching no listed engine type is refused and logged
                                ' with the raw value.
                                Case Else
                                    'Engine type value returned that has no matching constant
                                    DispatchGateJobLogging.LogMessage("Vehicle [{1}] has an unknown engine type [{2}] set ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle, dr.vehEngineType)
                                    Return False
                            End Select
                        Else
                            'Need to establish what engine type a vehicle has
                            DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a null engine type ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                            Return False
                        End If
                    Else
                        'No dr.row returned for the vehicle
                        DispatchGateJobLogging.LogMessage("Vehicle [{1}] has a no data record ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, vehicle)
                        Return False
                    End If
                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving vehicle has device", ex)
                End If
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Chains the three warnings steps: read the job field named searchFieldName, find warnings
    ''' that match its text, and write the combined text into the job field named targetFieldName.
    ''' Each step stops on empty input, so a job with an empty search field keeps its target field
    ''' unchanged.
    ''' </summary>
    Private Sub GetAndSetWarningsText(ByVal searchFieldName As String, ByVal targetFieldName As String, ByVal searchPrecision As Double)
        If (Not String.IsNullOrEmpty(searchFieldName) AndAlso Not String.IsNullOrEmpty(targetFieldName)) Then
            DispatchGateJobLogging.LogMessage("Getting warnings for field name [{1}] with precision [{2}] to target field [{3}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, searchFieldName, searchPrecision, targetFieldName)

            Dim warningSearchText As String = GetWarningSearchText(searchFieldName)
            If (Not String.IsNullOrEmpty(warningSearchText)) Then
                ' CInt rounds to the nearest whole number, halves to even, so a precision of 85.6
                ' becomes 86 and 99.5 becomes 100, which selects the exact-match query.
                Dim warningsText As String = GetWarningText(warningSearchText, CInt(searchPrecision))
                If (Not String.IsNullOrEmpty(warningsText)) Then
                    SetWarningsTargetFieldValue(targetFieldName, warningsText)
                End If
            End If
        Else
            DispatchGateJobLogging.LogMessage("Use warnings [True] but null or empty searchFieldName or targetFieldName ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name)
        End If
    End Sub

    ''' <summary>
    ''' Reads the public property of dgJob whose name matches searchFieldName and returns its value
    ''' as text; a missing, unreadable, null or empty property gives an empty string and a log
    ''' entry.
    ''' </summary>
    Private Function GetWarningSearchText(ByVal searchFieldName As String) As String
        If (Not String.IsNullOrEmpty(searchFieldName)) Then
            'Get info for the field
            Dim searchFieldPropertyInfo As System.Reflection.PropertyInfo = Me.dgJob.GetType.GetProperty(searchFieldName)
            If (searchFieldPropertyInfo IsNot Nothing) Then
                If (searchFieldPropertyInfo.CanRead = True) Then
                    'Do the get on the field
                    Dim oSearchFieldValue As Object = searchFieldPropertyInfo.GetValue(dgJob, Nothing)
                    If (oSearchFieldValue IsNot Nothing AndAlso Not String.IsNullOrEmpty(oSearchFieldValue.ToString())) Then
                        DispatchGateJobLogging.LogMessage("Get warning for search field [{1}] search text [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, searchFieldName, oSearchFieldValue.ToString())
                        Return oSearchFieldValue.ToString()
                    Else
                        DispatchGateJobLogging.LogMessage("Get warning for search field [{1}] returned null of empty search text ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, searchFieldName)
                        Return String.Empty
                    End If
                Else
                    DispatchGateJobLogging.LogMessage("Get warning search text failed for search field [{1}] CanRead [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, searchFieldName, searchFieldPropertyInfo.CanRead)
                    Return String.Empty
                End If
            Else
                DispatchGateJobLogging.LogMessage("Get warning search text failed for search field [{1}] property info is nothing ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, searchFieldName)
                Return String.Empty
            End If
        Else
            DispatchGateJobLogging.LogMessage("Get warning search text failed null or empty search field ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name)
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' A precision of 100 fetches rows whose search text equals the job text; any other value
    ''' fetches a broad LIKE set and relies on the similarity score to filter it. Every candidate,
    ''' exact or not, must then score at least searchPrecision with
    ''' LetterPairSimilarity.CompareStrings. Matches are joined as search text, a space, the message
    ''' and three spaces, highest score first.
    ''' </summary>
    Private Function GetWarningText(ByVal searchText As String, ByVal searchPrecision As Integer) As String
        Dim sb As New System.Text.StringBuilder

        ' The adapter, connection and table are created once and reused by every retry pass.
        Using ta As New DispatcherDSTableAdapters.WarningsTableAdapter
            ta.Connection = DispatcherConn

            Dim dt As New DispatcherDS.WarningsDataTable

            Dim retryCount As Integer
            Do
                Try
                    'Retrieve all warnings 
                    If (searchPrecision.Equals(100)) Then
                        DispatchGateJobLogging.LogMessage("Getting warnings for exact match to [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, searchText)
                        ta.FillBySearchText(dt, searchText)
                    Else
                        ' The LIKE pattern is a short letter run from the transformed text: if the
                        ' transform gave "SMITH ROAD", its length of 10 allows 3 letters, giving
                        ' "%SMI%".
                        Dim likeSearchText As String = String.Format("%{0}%", GetFirstFourAlphaChars(LetterPairSimilarity.ToUpperAndReplaceWithAbbrev(searchText)))
                        DispatchGateJobLogging.LogMessage("Getting warnings for like match to [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, likeSearchText)
                        ta.FillByLikeSearchText(dt, likeSearchText)
                    End If
                    Exit Do
                Catch ex As Exception
                    retryCount += 1
                    If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                        Continue Do
                    Else
                        ' Giving up does not throw here; the method goes on with whatever rows the
                        ' table holds, so a failed warnings query leaves the job without warnings
                        ' rather than ending AddNewJob.
                        Exit Do
                    End If
                End Try
            Loop

            If (dt.Rows.Count > 0) Then
                DispatchGateJobLogging.LogMessage("Comparing [{1}] warning records ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, dt.Rows.Count)
                Dim warnings As New List(Of WarningMessage)
                ' Loop over the rows and do similarity matches against each message and see if we get over the precision threshold
                For Each dr As DispatcherDS.WarningsRow In dt
                    ' Rows without search text, or with a null or blank message, are skipped.
                    If (Not dr.IswrnSearchTextNull AndAlso Not dr.IswrnMessageNull AndAlso Not String.IsNullOrEmpty(dr.wrnMessage.Trim)) Then
                        ' Scoring uses the job's original text, not the transformed text used to
                        ' build the LIKE pattern.
                        Dim matchPrecision As Double = LetterPairSimilarity.CompareStrings(searchText, dr.wrnSearchText.Trim)
                        If (matchPrecision >= searchPrecision) Then
                            DispatchGateJobLogging.LogMessage("Comparing strings [{1}] [{2}] precision match [{3}]% ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, searchText, dr.wrnSearchText.Trim, matchPrecision.ToString("F"))
                            warnings.Add(New WarningMessage(matchPrecision, dr.wrnSearchText.Trim, dr.wrnMessage.Trim))
                        End If
                    End If
                Next
                ' Sort the warning in order of precision match, least to greatest
                warnings.Sort()
                ' Now append then to the warnings message N.B. so that the most accurate is last and so at the beginning of the warnings message
                For Each warningMessage As WarningMessage In warnings
                    ' warnings is sorted lowest score first and each entry is inserted at the
                    ' front, so the final text starts with the best match: scores 72, 85 and 90
                    ' end up ordered 90, 85, 72.
                    sb.Insert(0, String.Format("{0} {1}   ", warningMessage.SearchText.Trim, warningMessage.WarningText.Trim))
                Next
            End If
        End Using

        ' Trim drops the three trailing spaces left after the last entry; no matches give an empty
        ' string.
        Return sb.ToString.Trim

    End Function

    ''' <summary>
    ''' Writes the warnings text only into a writable String property of dgJob with the given name,
    ''' replacing whatever it held; a missing or non-String property is logged and left alone.
    ''' </summary>
    Private Sub SetWarningsTargetFieldValue(ByVal targetFieldName As String, ByVal warningText As String)
        If (Not String.IsNullOrEmpty(targetFieldName) AndAlso Not String.IsNullOrEmpty(warningText)) Then
            'Get info for the field
            Dim targetFieldPropertyInfo As System.Reflection.PropertyInfo = dgJob.GetType.GetProperty(targetFieldName)
            If (targetFieldPropertyInfo IsNot Nothing) Then
                If (targetFieldPropertyInfo.CanWrite = True AndAlso targetFieldPropertyInfo.PropertyType.Equals(GetType(System.String))) Then
                    'Do the set on the target field
                    targetFieldPropertyInfo.SetValue(dgJob, warningText, Nothing)
                    DispatchGateJobLogging.LogMessage("Set warning for target field [{1}] to warning text [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, targetFieldName, warningText)
                Else
                    DispatchGateJobLogging.LogMessage("Set warning failed for target field [{1}] CanWrite [{2}] property type [{3}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, targetFieldName, targetFieldPropertyInfo.CanWrite, targetFieldPropertyInfo.PropertyType.ToString)
                End If
            Else
                DispatchGateJobLogging.LogMessage("Set warning failed for target field [{1}] property info is nothing ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, targetFieldName)
            End If
        Else
            DispatchGateJobLogging.LogMessage("Set warning failed null or empty target field [{1}] or warning text [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Fault, System.Reflection.MethodBase.GetCurrentMethod.Name, targetFieldName, warningText)
        End If
    End Sub

    ''' <summary>
    ''' Returns values of four characters or fewer unchanged. Longer values yield the first run of
    ''' consecutive letters that reaches the cap, 3 letters for lengths 5 to 11 and 4 from 12 up; a
    ''' non-letter resets the run. When no run reaches the cap the last run seen is returned, so "AB
    ''' CD" gives "CD" and "AB-12" gives an empty string, making the pattern "%%".
    ''' </summary>
    Private Function GetFirstFourAlphaChars(ByVal value As String) As String
        If (value.Length > 4) Then
            Dim sb As New System.Text.StringBuilder
            Dim charCount As Integer
            Dim maxAlphaChars As Integer = 4
            If (value.Length < 12) Then
                maxAlphaChars = 3
            End If
            For Each aChar In value.ToCharArray
                ' The cap is checked before each character, so the loop stops on the character
                ' after the run is complete.
                If (charCount = maxAlphaChars) Then
                    Exit For
                Else
                    If (Char.IsLetter(aChar)) Then
                        sb.Append(aChar)
                        charCount += 1
                    Else
                        sb = New System.Text.StringBuilder
                        charCount = 0
                    End If
                End If
            Next
            Return sb.ToString
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' Returns every history row for the job RID as a list, in the order the query returns them, or
    ''' an empty list when there are none; errors left after retries are wrapped in
    ''' DispatchGateJobException.
    ''' </summary>
    Friend Function GetJobStatusHistory(ByVal jobRID As Integer) As List(Of DispatchGateStatusHistory)
        Dim history As New List(Of DispatchGateStatusHistory)
        Dim retryCount As Integer
        SyncLock thisLock
            Do
                Try
                    Using statusHistoryTableAdapter As New DispatcherDSTableAdapters.StatusHistoryTableAdapter
                        statusHistoryTableAdapter.Connection = DispatcherConn

                        Dim dtStatusHistory As New DispatcherDS.StatusHistoryDataTable
                        statusHistoryTableAdapter.FillByJobRID(dtStatusHistory, jobRID)
                        For Each dtRowStatusHistory As DispatcherDS.StatusHistoryRow In dtStatusHistory
                            history.Add(New DispatchGateStatusHistory(dtRowStatusHistory))
                        Next
                    End Using
                    Exit Do
                Catch ex As Exception
                    retryCount += 1
                    If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                        Continue Do
                    Else
                        Throw New DispatchGateJobException(DGJErrorCode.DataError, "Failed retrieving job status record from database", ex)
                    End If
                End Try
            Loop
            Return history
        End SyncLock
    End Function

    ''' <summary>
    ''' Reports whether an account number matches any client row; a lookup error is wrapped in a
    ''' further DispatchGateJobException rather than returned as False.
    ''' </summary>
    Friend Function IsAccountNumberValid(ByVal accountNumber As Object) As Boolean
        SyncLock thisLock
            Dim isValid As Boolean
            Try
                Dim client As DispatchGateClient = GetClientDetailsByAccount(accountNumber)
                If (client IsNot Nothing) Then
                    DispatchGateJobLogging.LogMessage("Client account number [{1}] client RID [{2}] company name [{3}] is valid ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, accountNumber, client.cliClientRID, client.cliCompany)
                    isValid = True
                Else
                    DispatchGateJobLogging.LogMessage("Client account number [{1}] does not exist ({0})", DispatchGateJobLogging.LogSeverity.Information, System.Reflection.MethodBase.GetCurrentMethod.Name, accountNumber)
                End If
            Catch ex As Exception
                Throw New DispatchGateJobException(DGJErrorCode.DataError, "Failed retrieving client data from database", ex)
            End Try
            Return isValid
        End SyncLock
    End Function

    ''' <summary>
    ''' Returns the first Lock row's locDispatchCentreRID, falling back to 1 when the value is null
    ''' as well as when there is no row.
    ''' </summary>
    Private Function GetDispatchCentreLockId() As Integer
        Dim retryCount As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.LockTableAdapter

                    ta.Connection = DispatcherConn

                    Dim dt As New DispatcherDS.LockDataTable
                    ta.Fill(dt)

                    If (dt.Rows.Count > 0) Then
                        Dim dr As DispatcherDS.LockRow = CType(dt.Rows(0), DispatcherDS.LockRow)
                        If (Not dr.IslocDispatchCentreRIDNull) Then
                            Return dr.locDispatchCentreRID
                        Else
                            Return 1
                        End If
                    Else
                        'returns RID as Dispatch center 1 since its the only resting value and should remain that way as a re-index of the table could cause a disaster
                        Return 1
                    End If

                End Using
            Catch ex As Exception
                retryCount += 1
                If (modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name, retryCount)) Then
                    Continue Do
                Else
                    Throw New DispatchGateJobException(DGJErrorCode.DataError, "Error retrieving dispatch centre", ex)
                End If
            End Try
        Loop
    End Function

#End Region

#Region "Inner class WarningMessage"

    ''' <summary>
    ''' Holds one matched warning with its similarity score; comparison looks only at Precision, so
    ''' List.Sort orders warnings from lowest to highest score.
    ''' </summary>
    Private Class WarningMessage
        Implements IComparable(Of WarningMessage)

        Private m_Precision As Double
        Private m_SearchText As String = String.Empty
        Private m_WarningText As String = String.Empty

        Public Property Precision() As Double
            Get
                Return m_Precision
            End Get
            Set(ByVal value As Double)
                m_Precision = value
            End Set
        End Property

        Public Property SearchText() As String
            Get
                Return m_SearchText
            End Get
            Set(ByVal value As String)
                m_SearchText = value
            End Set
        End Property

        Public Property WarningText() As String
            Get
                Return m_WarningText
            End Get
            Set(ByVal value As String)
                m_WarningText = value
            End Set
        End Property

        ''' <summary>
        ''' Ties return 0; List.Sort does not keep the original order of equal elements, so warnings
        ''' with equal scores may come out in any order.
        ''' </summary>
        Public Function CompareTo(ByVal other As WarningMessage) As Integer Implements IComparable(Of WarningMessage).CompareTo
            If (m_Precision = other.Precision) Then
                Return 0
            Else
                If (m_Precision < other.Precision) Then
                    'this < other
                    Return -1
                Else
                    'this > other
                    Return 1
                End If
            End If
        End Function

        Public Sub New(ByVal precision As Double, ByVal searchText As String, ByVal warningText As String)
            'Record the precision, search text and message text
            m_Precision = precision
            m_SearchText = searchText
            m_WarningText = warningText
        End Sub

        ''' <summary>
        ''' Private, so code outside WarningMessage, including the enclosing class, can only build
        ''' one through the three-value constructor.
        ''' </summary>
        Private Sub New()
        End Sub

    End Class

#End Region

#Region "Internal data"

    ''' <summary>
    ''' The job being built by AddNewJob; it refers to the caller's object, so every change made
    ''' through it, including by the reflection-based warnings helpers, is seen by the caller. It
    ''' keeps pointing at that object after AddNewJob returns.
    ''' </summary>
    Private dgJob As DispatchGateJobRecord

    Private Const MAX_RETRY_COUNT As Integer = 5 'only retry the open 5 times if failure opening database
    ''' <summary>
    ''' Per-instance lock object taken by the job-level Friend methods; the private lookups take no
    ''' lock of their own.
    ''' </summary>
    Private thisLock As New Object

#End Region

End Class
