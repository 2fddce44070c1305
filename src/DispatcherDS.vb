' Copies a job record object into a typed Jobs row of the DispatcherDS data set, and exposes typed
' read/write properties over that row's columns. SyncJobsRecordData reads each field of the
' DispatchGateJobRecord and writes it through the row's own property setters. Each setter stores
' the value through the row indexer, using the column objects of the JobsDataTable that the
' constructor caches in tableJobs. A row must therefore be created by its table, through a
' DataRowBuilder, before either the sync or any property is used. Most getters turn a DBNull cast
' failure into a StrongTypingException. The sync fills string columns and clears empty dates so
' that later reads behave predictably.
Imports System.Diagnostics

Partial Class DispatcherDS
    Inherits Global.System.Data.DataSet

    Partial Public Class JobsRow
        Inherits Global.System.Data.DataRow

#Region "Sub ..."
        ''' <summary>
        ''' Synchronize row properties to a given DispatchGateJob record copy
        ''' </summary>
        Public Sub SyncJobsRecordData(ByVal jobDetail As DispatchGateJobRecord)
            ' Every step of the copy runs inside this Try, so any failure leaves the method as a
            ' single DispatchGateJobException. That includes a Nothing jobDetail, a rejected
            ' column value or an error inside DateStripMilliseconds. Nothing here undoes columns
            ' already written, so after a failure the row keeps every value assigned before the
            ' failing line.
            Try
                ' jobDetail is only read, never changed. If it is Nothing, the first member access
                ' inside the With raises NullReferenceException, which the Catch below wraps.
                With jobDetail
                    ' Value-type fields such as this one are copied as they stand, with no null or
                    ' range handling. Whatever the record holds goes straight to the column
                    ' setter.
                    Me.jobAccAction = .jobAccAction
                    ' Each string field follows the same pattern: a Nothing source becomes
                    ' String.Empty. The column then holds a real string, so the property getter
                    ' never meets DBNull and never throws StrongTypingException for it. For
                    ' example, a record with jobAccountNumber = Nothing leaves the row reading
                    ' back "" rather than failing on read.
                    If .jobAccountNumber IsNot Nothing Then
                        Me.jobAccountNumber = .jobAccountNumber
                    Else
                        Me.jobAccountNumber = String.Empty
                    End If
                    If .jobClientRef IsNot Nothing Then
                        Me.jobClientRef = .jobClientRef
                    Else
                        Me.jobClientRef = String.Empty
                    End If

                    ' The client id, cost and six currency fields are assigned directly. Their
                    ' values are not checked, and none of them can be cleared to DB null by this
                    ' method.
                    Me.jobClientRID = .jobClientRID
                    Me.jobCost = .jobCost
                    Me.jobCurrency1 = .jobCurrency1
                    Me.jobCurrency2 = .jobCurrency2
                    Me.jobCurrency3 = .jobCurrency3
                    Me.jobCurrency4 = .jobCurrency4
                    Me.jobCurrency5 = .jobCurrency5
                    Me.jobCurrency6 = .jobCurrency6
                    If .jobCustomID IsNot Nothing Then
                        Me.jobCustomID = .jobCustomID
                    Else
                        Me.jobCustomID = String.Empty
                    End If

                    ' Nullable dates are handled differently from strings. A present value is
                    ' passed through DateStripMilliseconds before it is stored, and an absent one
                    ' is cleared with the matching Set...Null method. For example, jobDate1 =
                    ' Nothing clears the column, and reading jobDate1 afterwards would fail on
                    ' DBNull rather than return a default date.
                    If .jobDate1.HasValue Then
                        Me.jobDate1 = modDispatchGateUtilities.DateStripMilliseconds(.jobDate1.Value)
                    Else
                        Me.SetjobDate1Null()
                    End If
                    If .jobDate2.HasValue Then
                        Me.jobDate2 = modDispatchGateUtilities.DateStripMilliseconds(.jobDate2.Value)
                    Else
                        Me.SetjobDate2Null()
                    End If
                    If .jobDate3.HasValue Then
                        Me.jobDate3 = modDispatchGateUtilities.DateStripMilliseconds(.jobDate3.Value)
                    Else
                        Me.SetjobDate3Null()
                    End If

                    ' The three general-purpose date-time fields follow the same rule as the date
                    ' fields above: value through DateStripMilliseconds, or the column set to
                    ' null.
                    If .jobDateTime1.HasValue Then
                        Me.jobDateTime1 = modDispatchGateUtilities.DateStripMilliseconds(.jobDateTime1.Value)
                    Else
                        Me.SetjobDateTime1Null()
                    End If
                    If .jobDateTime2.HasValue Then
                        Me.jobDateTime2 = modDispatchGateUtilities.DateStripMilliseconds(.jobDateTime2.Value)
                    Else
                        Me.SetjobDateTime2Null()
                    End If
                    If .jobDateTime3.HasValue Then
                        Me.jobDateTime3 = modDispatchGateUtilities.DateStripMilliseconds(.jobDateTime3.Value)
                    Else
                        Me.SetjobDateTime3Null()
                    End If

                    ' The status timestamps, from dispatch through to scheduled time, use the same
                    ' value-or-null rule. Each cleared column reads back as DBNull. For instance,
                    ' the jobDTJobReceived getter further down throws StrongTypingException when
                    ' that column has been cleared here.
                    If .jobDTDispatch.HasValue Then
                        Me.jobDTDispatch = modDispatchGateUtilities.DateStripMilliseconds(.jobDTDispatch.Value)
                    Else
                        Me.SetjobDTDispatchNull()
                    End If
                    If .jobDTEndTime.HasValue Then
                        Me.jobDTEndTime = modDispatchGateUtilities.DateStripMilliseconds(.jobDTEndTime.Value)
                    Else
                        Me.SetjobDTEndTimeNull()
                    End If
                    If .jobDTJobAccepted.HasValue Then
                        Me.jobDTJobAccepted = modDispatchGateUtilities.DateStripMilliseconds(.jobDTJobAccepted.Value)
                    Else
                        Me.SetjobDTJobAcceptedNull()
                    End If
                    If .jobDTJobClosed.HasValue Then
                        Me.jobDTJobClosed = modDispatchGateUtilities.DateStripMilliseconds(.jobDTJobClosed.Value)
                    Else
                        Me.SetjobDTJobClosedNull()
                    End If
                    If .jobDTJobComplete.HasValue Then
                        Me.jobDTJobComplete = modDispatchGateUtilities.DateStripMilliseconds(.jobDTJobComplete.Value)
                    Else
                        Me.SetjobDTJobCompleteNull()
                    End If
                    If .jobDTJobReceived.HasValue Then
                        Me.jobDTJobReceived = modDispatchGateUtilities.DateStripMilliseconds(.jobDTJobReceived.Value)
                    Else
                        Me.SetjobDTJobReceivedNull()
                    End If
                    If .jobDTJobStarted.HasValue Then
                        Me.jobDTJobStarted = modDispatchGateUtilities.DateStripMilliseconds(.jobDTJobStarted.Value)
                    Else
                        Me.SetjobDTJobStartedNull()
                    End If
                    If .jobDTLatestStatus.HasValue Then
                        Me.jobDTLatestStatus = modDispatchGateUtilities.DateStripMilliseconds(.jobDTLatestStatus.Value)
                    Else
                        Me.SetjobDTLatestStatusNull()
                    End If
                    If .jobDTNewJob.HasValue Then
                        Me.jobDTNewJob = modDispatchGateUtilities.DateStripMilliseconds(.jobDTNewJob.Value)
                    Else
                        Me.SetjobDTNewJobNull()
                    End If
                    If .jobDTPendingDispatch.HasValue Then
                        Me.jobDTPendingDispatch = modDispatchGateUtilities.DateStripMilliseconds(.jobDTPendingDispatch.Value)
                    Else
                        Me.SetjobDTPendingDispatchNull()
                    End If
                    If .jobDTRequired.HasValue Then
                        Me.jobDTRequired = modDispatchGateUtilities.DateStripMilliseconds(.jobDTRequired.Value)
                    Else
                        Me.SetjobDTRequiredNull()
                    End If
                    If .jobDTScheduledTime.HasValue Then
                        Me.jobDTScheduledTime = modDispatchGateUtilities.DateStripMilliseconds(.jobDTScheduledTime.Value)
                    Else
                        Me.SetjobDTScheduledTimeNull()
                    End If

                    ' The email and export status fields are copied without null handling, like
                    ' the other value-type fields.
                    Me.jobEmailStatus = .jobEmailStatus
                    Me.jobExportStatus = .jobExportStatus

                    ' The sender-side address and contact strings each map Nothing to
                    ' String.Empty. This keeps their columns readable through the typed getters.
                    If .jobFromAddressLine1 IsNot Nothing Then
                        Me.jobFromAddressLine1 = .jobFromAddressLine1
                    Else
                        Me.jobFromAddressLine1 = String.Empty
                    End If
                    If .jobFromAddressLine2 IsNot Nothing Then
                        Me.jobFromAddressLine2 = .jobFromAddressLine2
                    Else
                        Me.jobFromAddressLine2 = String.Empty
                    End If
                    If .jobFromCity IsNot Nothing Then
                        Me.jobFromCity = .jobFromCity
                    Else
                        Me.jobFromCity = String.Empty
                    End If
                    If .jobFromClient IsNot Nothing Then
                        Me.jobFromClient = .jobFromClient
                    Else
                        Me.jobFromClient = String.Empty
                    End If
                    If .jobFromContactMob IsNot Nothing Then
                        Me.jobFromContactMob = .jobFromContactMob
                    Else
                        Me.jobFromContactMob = String.Empty
                    End If
                    If .jobFromContactName IsNot Nothing Then
                        Me.jobFromContactName = .jobFromContactName
                    Else
                        Me.jobFromContactName = String.Empty
                    End If
                    If .jobFromContactTel IsNot Nothing Then
                        Me.jobFromContactTel = .jobFromContactTel
                    Else
                        Me.jobFromContactTel = String.Empty
                    End If
                    If .jobFromSuburb IsNot Nothing Then
                        Me.jobFromSuburb = .jobFromSuburb
                    Else
                        Me.jobFromSuburb = String.Empty
                    End If
                    ' The group and invoice reference strings follow the same rule: Nothing
                    ' becomes an empty string, and any other value is kept unchanged.
                    If .jobGroup IsNot Nothing Then
                        Me.jobGroup = .jobGroup
                    Else
                        Me.jobGroup = String.Empty
                    End If
                    If .jobInvoiceRef IsNot Nothing Then
                        Me.jobInvoiceRef = .jobInvoiceRef
                    Else
                        Me.jobInvoiceRef = String.Empty
                    End If

                    ' The job number is written unconditionally. Its getter throws
                    ' StrongTypingException on DBNull, so after a successful sync that getter only
                    ' fails if the column rejects the value. jobJobRID is not among the columns
                    ' written here, so the row keeps whatever record id it already has.
                    Me.jobJobNumber = .jobJobNumber

                    ' The nine list fields each get an empty string in place of Nothing.
                    If .jobList1 IsNot Nothing Then
                        Me.jobList1 = .jobList1
                    Else
                        Me.jobList1 = String.Empty
                    End If
                    If .jobList2 IsNot Nothing Then
                        Me.jobList2 = .jobList2
                    Else
                        Me.jobList2 = String.Empty
                    End If
                    If .jobList3 IsNot Nothing Then
                        Me.jobList3 = .jobList3
                    Else
                        Me.jobList3 = String.Empty
                    End If
                    If .jobList4 IsNot Nothing Then
                        Me.jobList4 = .jobList4
                    Else
                        Me.jobList4 = String.Empty
                    End If
                    If .jobList5 IsNot Nothing Then
                        Me.jobList5 = .jobList5
                    Else
                        Me.jobList5 = String.Empty
                    End If
                    If .jobList6 IsNot Nothing Then
                        Me.jobList6 = .jobList6
                    Else
                        Me.jobList6 = String.Empty
                    End If
                    If .jobList7 IsNot Nothing Then
                        Me.jobList7 = .jobList7
                    Else
                        Me.jobList7 = String.Empty
                    End If
                    If .jobList8 IsNot Nothing Then
                        Me.jobList8 = .jobList8
                    Else
                        Me.jobList8 = String.Empty
                    End If
                    If .jobList9 IsNot Nothing Then
                        Me.jobList9 = .jobList9
                    Else
                        Me.jobList9 = String.Empty
                    End If

                    ' The log, memo and notes text fields use the same Nothing-to-empty rule. Only
                    ' null is replaced; an existing empty or long value is kept as is.
                    If .jobLog IsNot Nothing Then
                        Me.jobLog = .jobLog
                    Else
                        Me.jobLog = String.Empty
                    End If

                    If .jobMemo1 IsNot Nothing Then
                        Me.jobMemo1 = .jobMemo1
                    Else
                        Me.jobMemo1 = String.Empty
                    End If

                    If .jobNotes IsNot Nothing Then
                        Me.jobNotes = .jobNotes
                    Else
                        Me.jobNotes = String.Empty
                    End If

                    ' The nine long numeric fields are copied straight across in numbering order,
                    ' without any null handling.
                    Me.jobNumericLong1 = .jobNumericLong1
                    Me.jobNumericLong2 = .jobNumericLong2
                    Me.jobNumericLong3 = .jobNumericLong3
                    Me.jobNumericLong4 = .jobNumericLong4
                    Me.jobNumericLong5 = .jobNumericLong5
                    Me.jobNumericLong6 = .jobNumericLong6
                    Me.jobNumericLong7 = .jobNumericLong7
                    Me.jobNumericLong8 = .jobNumericLong8
                    Me.jobNumericLong9 = .jobNumericLong9

                    ' The nine single-precision numeric fields are copied the same way as the long
                    ' ones.
                    Me.jobNumericSng1 = .jobNumericSng1
                    Me.jobNumericSng2 = .jobNumericSng2
                    Me.jobNumericSng3 = .jobNumericSng3
                    Me.jobNumericSng4 = .jobNumericSng4
                    Me.jobNumericSng5 = .jobNumericSng5
                    Me.jobNumericSng6 = .jobNumericSng6
                    Me.jobNumericSng7 = .jobNumericSng7
                    Me.jobNumericSng8 = .jobNumericSng8
                    Me.jobNumericSng9 = .jobNumericSng9

                    ' The payment, order, product, PS, rep, response-time and site-address strings
                    ' each fall back to String.Empty when the record holds Nothing.
                    If .jobPaymentBy IsNot Nothing Then
                        Me.jobPaymentBy = .jobPaymentBy
                    Else
                        Me.jobPaymentBy = String.Empty
                    End If
                    If .jobPO IsNot Nothing Then
                        Me.jobPO = .jobPO
                    Else
                        Me.jobPO = String.Empty
                    End If
                    If .jobProducts IsNot Nothing Then
                        Me.jobProducts = .jobProducts
                    Else
                        Me.jobProducts = String.Empty
                    End If
                    If .jobPS IsNot Nothing Then
                        Me.jobPS = .jobPS
                    Else
                        Me.jobPS = String.Empty
                    End If
                    If .jobRep IsNot Nothing Then
                        Me.jobRep = .jobRep
                    Else
                        Me.jobRep = String.Empty
                    End If
                    If .jobResponseTime IsNot Nothing Then
                        Me.jobResponseTime = .jobResponseTime
                    Else
                        Me.jobResponseTime = String.Empty
                    End If
                    If .jobSiteAddress IsNot Nothing Then
                        Me.jobSiteAddress = .jobSiteAddress
                    Else
                        Me.jobSiteAddress = String.Empty
                    End If
                    ' jobSusRID is a plain assignment. Its getter below converts a DBNull column
                    ' into StrongTypingException, and setting it here gives that column a value.
                    Me.jobSusRID = .jobSusRID
                    ' The tenant name and phone, and the nine text fields that follow, all use the
                    ' Nothing-to-empty rule.
                    If .jobTenantName IsNot Nothing Then
                        Me.jobTenantName = .jobTenantName
                    Else
                        Me.jobTenantName = String.Empty
                    End If
                    If .jobTenantPhone IsNot Nothing Then
                        Me.jobTenantPhone = .jobTenantPhone
                    Else
                        Me.jobTenantPhone = String.Empty
                    End If
                    If .jobText1 IsNot Nothing Then
                        Me.jobText1 = .jobText1
                    Else
                        Me.jobText1 = String.Empty
                    End If
                    If .jobText2 IsNot Nothing Then
                        Me.jobText2 = .jobText2
                    Else
                        Me.jobText2 = String.Empty
                    End If
                    If .jobText3 IsNot Nothing Then
                        Me.jobText3 = .jobText3
                    Else
                        Me.jobText3 = String.Empty
                    End If
                    If .jobText4 IsNot Nothing Then
                        Me.jobText4 = .jobText4
                    Else
                        Me.jobText4 = String.Empty
                    End If
                    If .jobText5 IsNot Nothing Then
                        Me.jobText5 = .jobText5
                    Else
                        Me.jobText5 = String.Empty
                    End If
                    If .jobText6 IsNot Nothing Then
                        Me.jobText6 = .jobText6
                    Else
                        Me.jobText6 = String.Empty
                    End If
                    If .jobText7 IsNot Nothing Then
                        Me.jobText7 = .jobText7
                    Else
                        Me.jobText7 = String.Empty
                    End If
                    If .jobText8 IsNot Nothing Then
                        Me.jobText8 = .jobText8
                    Else
                        Me.jobText8 = String.Empty
                    End If
                    If .jobText9 IsNot Nothing Then
                        Me.jobText9 = .jobText9
                    Else
                        Me.jobText9 = String.Empty
                    End If
                    ' The receiver-side address and contact strings mirror the sender-side block
                    ' above: a Nothing source becomes String.Empty.
                    If .jobToAddressLine1 IsNot Nothing Then
                        Me.jobToAddressLine1 = .jobToAddressLine1
                    Else
                        Me.jobToAddressLine1 = String.Empty
                    End If
                    If .jobToAddressLine2 IsNot Nothing Then
                        Me.jobToAddressLine2 = .jobToAddressLine2
                    Else
                        Me.jobToAddressLine2 = String.Empty
                    End If
                    If .jobToCity IsNot Nothing Then
                        Me.jobToCity = .jobToCity
                    Else
                        Me.jobToCity = String.Empty
                    End If
                    If .jobToClient IsNot Nothing Then
                        Me.jobToClient = .jobToClient
                    Else
                        Me.jobToClient = String.Empty
                    End If
                    If .jobToContactMob IsNot Nothing Then
                        Me.jobToContactMob = .jobToContactMob
                    Else
                        Me.jobToContactMob = String.Empty
                    End If
                    If .jobToContactName IsNot Nothing Then
                        Me.jobToContactName = .jobToContactName
                    Else
                        Me.jobToContactName = String.Empty
                    End If
                    If .jobToContactTel IsNot Nothing Then
                        Me.jobToContactTel = .jobToContactTel
                    Else
                        Me.jobToContactTel = String.Empty
                    End If
                    If .jobToSuburb IsNot Nothing Then
                        Me.jobToSuburb = .jobToSuburb
                    Else
                        Me.jobToSuburb = String.Empty
                    End If
                    ' The job type and vehicle strings are replaced with String.Empty when the
                    ' record holds Nothing. Their getters below can then read them back without
                    ' hitting DBNull.
                    If .jobType IsNot Nothing Then
                        Me.jobType = .jobType
                    Else
                        Me.jobType = String.Empty
                    End If
                    If .jobVehicle IsNot Nothing Then
                        Me.jobVehicle = .jobVehicle
                    Else
                        Me.jobVehicle = String.Empty
                    End If

                    ' The six yes/no flags, the zone id and the vehicle order are copied directly,
                    ' with no checks.
                    Me.jobYesNo1 = .jobYesNo1
                    Me.jobYesNo2 = .jobYesNo2
                    Me.jobYesNo3 = .jobYesNo3
                    Me.jobYesNo4 = .jobYesNo4
                    Me.jobYesNo5 = .jobYesNo5
                    Me.jobYesNo6 = .jobYesNo6
                    Me.jobZonRID = .jobZonRID
                    Me.jobVehicleOrder = .jobVehicleOrder

                    ' The email address and the postcode, state and country fields for both ends
                    ' use the same null-to-empty rule as the earlier strings.
                    If .jobEmailAddress IsNot Nothing Then
                        Me.jobEmailAddress = .jobEmailAddress
                    Else
                        Me.jobEmailAddress = String.Empty
                    End If

                    If .jobToPostCode IsNot Nothing Then
                        Me.jobToPostCode = .jobToPostCode
                    Else
                        Me.jobToPostCode = String.Empty
                    End If

                    If .jobToState IsNot Nothing Then
                        Me.jobToState = .jobToState
                    Else
                        Me.jobToState = String.Empty
                    End If

                    If .jobToCountry IsNot Nothing Then
                        Me.jobToCountry = .jobToCountry
                    Else
                        Me.jobToCountry = String.Empty
                    End If

                    If .jobFromPostCode IsNot Nothing Then
                        Me.jobFromPostCode = .jobFromPostCode
                    Else
                        Me.jobFromPostCode = String.Empty
                    End If

                    If .jobFromState IsNot Nothing Then
                        Me.jobFromState = .jobFromState
                    Else
                        Me.jobFromState = String.Empty
                    End If

                    If .jobFromCountry IsNot Nothing Then
                        Me.jobFromCountry = .jobFromCountry
                    Else
                        Me.jobFromCountry = String.Empty
                    End If

                    ' The dispatch centre id is the last column written. It is assigned only if
                    ' every step before it succeeded.
                    Me.jobDispatchCentreRID = .jobDispatchCentreRID

                End With
            Catch ex As Exception
                ' The original exception is kept as the inner exception, together with
                ' DGJErrorCode.DataError and the name of the current method obtained through
                ' reflection. The caller sees one exception type no matter which field failed.
                Throw New DispatchGateJobException(DGJErrorCode.DataError, Reflection.MethodBase.GetCurrentMethod.Name, ex)
            End Try
        End Sub
#End Region

        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so rows come from the table's own
        ''' row creation rather than from outside code. It caches the owning table as a
        ''' JobsDataTable, and every property below depends on that cache.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' tableJobs supplies the column objects that all the typed accessors use to index the
            ' row. If Me.Table is not a JobsDataTable, this CType throws and the row is not built.
            Me.tableJobs = CType(Me.Table,JobsDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other getters in this file, this one has no Try. A DBNull record id therefore
        ''' surfaces as the raw InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobRID() As Integer
            Get
                ' The value is read through the column object rather than the column name, then
                ' cast to Integer.
                Return CType(Me(Me.tableJobs.jobJobRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJobs.jobJobRIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the job number column. SyncJobsRecordData always writes it, so a row that has
        ''' been synced reads it back without hitting DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobNumber() As Integer
            Get
                ' The cast fails with InvalidCastException when the column holds DBNull. The Catch
                ' rewraps that failure as StrongTypingException and names the column and table in
                ' the message.
                Try 
                    Return CType(Me(Me.tableJobs.jobJobNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobJobNumber' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the row indexer, so the change goes through the
                ' DataRow's normal value handling for the column.
                Me(Me.tableJobs.jobJobNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This string getter throws on DBNull. SyncJobsRecordData writes String.Empty instead of
        ''' Nothing to avoid that for synced rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobClientRef' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobClientRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the sender-side client name. It uses the same DBNull-to-StrongTypingException
        ''' getter and the same indexer setter as the other string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobFromClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromClient' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobFromClientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the receiver-side client name, mirroring jobFromClient on the other end of the
        ''' job.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobToClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToClient' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobToClientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The payment-by column is a string. It reads back empty rather than failing after a sync
        ''' that saw Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPaymentBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobPaymentByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPaymentBy' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobPaymentByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a Decimal column. A DBNull value fails the cast and is reported as
        ''' StrongTypingException. SyncJobsRecordData assigns it directly, never as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCost' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The vehicle column reads as String. The sync fills it with String.Empty when the record
        ''' has no vehicle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobVehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobVehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobVehicle' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobVehicleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The job type column uses the same read and write pattern as the other string properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobType' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The notes column reads as String and is never left null by SyncJobsRecordData.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNotes' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobNotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rep column reads as String. Its getter throws StrongTypingException only if the
        ''' column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobRep() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobRep' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobRepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer column holds the value SyncJobsRecordData copies from jobSusRID. Reading it
        ''' before any value is set can raise StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSusRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobSusRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSusRID' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobSusRIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer column holds the zone id copied during the sync. A DBNull column gives
        ''' StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobZonRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobZonRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobZonRID' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobZonRIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This date column can be DBNull, because SyncJobsRecordData clears it when the record's
        ''' scheduled time has no value. Reading it in that state throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTScheduledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobDTScheduledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTScheduledTime' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobDTScheduledTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This date column is cleared to null by the sync when the record's new-job time is
        ''' absent. Read it only after confirming the column holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTNewJob() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobDTNewJobColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTNewJob' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobDTNewJobColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The pending-dispatch date follows the same rule as the other timestamps: DBNull after a
        ''' sync with no value, and StrongTypingException when read in that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTPendingDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobDTPendingDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTPendingDispatch' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobDTPendingDispatchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The received date is stored through the indexer after the sync passes it through
        ''' DateStripMilliseconds. A missing source value leaves the column DBNull, so this getter
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobReceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobs.jobDTJobReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobReceived' in table 'Jobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobs.jobDTJobReceivedColumn) = value
            End Set
        End Property

    End Class

End Class
