Imports System.Reflection
Imports System.Security.Principal
Imports System.Text
Imports System.Math
Imports System.Xml.Serialization

#Region "Records"

#Region "Job"

''' <summary>Represents a Job Record</summary>
<Serializable()> Public Class DispatchGateJobRecord
#Region "Private Members"

    ''' <summary>
    ''' NonSerialized makes binary serialization skip the validator. Formatter-based
    ''' deserialization runs neither field initializers nor the constructor, so after a binary
    ''' round trip OnDeserialized makes a new one. XmlSerializer does run the
    ''' public parameterless constructor, so during XML deserialization dgv exists. Every
    ''' checked string element then passes through the same ValidateLength call as a normal
    ''' assignment.
    ''' </summary>
    <NonSerialized()>
    Private dgv As New DispatchGateValidation

    ''' <summary>
    ''' AllowBlankClient, ClientDefaultVehicle, Duration and UseClientDispatchCentre are not
    ''' read by the row constructor. They start as False or 0 and change only through their
    ''' properties or XML.
    ''' </summary>
    Private m_AllowBlankClient As Boolean
    ''' <summary>
    ''' ClientDefaultVehicle is an Integer that no other member of this class reads. New(), the row
    ''' constructor and SetNewJobDefaults all leave it alone, so it holds whatever a caller or the
    ''' XML last gave it.
    ''' </summary>
    Private m_ClientDefaultVehicle As Integer

    ''' <summary>
    ''' Duration has no unit or range check here. SetNewJobDefaults does not reset it, so a job
    ''' copied from another keeps the source duration.
    ''' </summary>
    Private m_Duration As Int32

    ''' <summary>
    ''' New() leaves the row id at 0 and SetNewJobDefaults puts it back to 0. Only the row
    ''' constructor and the jobJobRID setter give it any other value.
    ''' </summary>
    Private m_jobJobRID As Int32
    ''' <summary>
    ''' A null job number column is tolerated by the row constructor and leaves this at 0, unlike
    ''' jobJobRID, which is read unconditionally.
    ''' </summary>
    Private m_jobJobNumber As Int32
    ''' <summary>
    ''' Every String field starts as String.Empty instead of Nothing. ToAddress and FromAddress call
    ''' Trim on the To and From fields with no null test, so they depend on those fields holding a
    ''' string.
    ''' </summary>
    Private m_jobClientRef As String = String.Empty
    Private m_jobFromClient As String = String.Empty
    Private m_jobToClient As String = String.Empty
    Private m_jobPaymentBy As String = String.Empty
    ''' <summary>
    ''' SetNewJobDefaults does not touch cost, so a copied job carries the source cost until a
    ''' caller changes it.
    ''' </summary>
    Private m_jobCost As Decimal
    Private m_jobVehicle As String = String.Empty
    Private m_jobType As String = String.Empty
    Private m_jobNotes As String = String.Empty
    Private m_jobRep As String = String.Empty
    ''' <summary>
    ''' New() leaves this at 0. Only SetNewJobDefaults assigns JobStatus.NewJob, so a record built
    ''' by New() alone does not start with that member.
    ''' </summary>
    Private m_jobSusRID As Int32
    ''' <summary>
    ''' SetNewJobDefaults keeps this as it is, like the client and address fields.
    ''' </summary>
    Private m_jobZonRID As Int32
    ''' <summary>
    ''' The timestamps are Nullable, so a null column or a cleared stage stays Nothing instead of
    ''' becoming DateTime.MinValue.
    ''' </summary>
    Private m_jobDTScheduledTime As Nullable(Of DateTime)
    Private m_jobDTNewJob As Nullable(Of DateTime)
    Private m_jobDTPendingDispatch As Nullable(Of DateTime)
    ''' <summary>
    ''' New() leaves received, started, complete and closed at Nothing. The row constructor fills
    ''' each one only from a non-null column, and SetNewJobDefaults clears all four.
    ''' </summary>
    Private m_jobDTJobReceived As Nullable(Of DateTime)
    Private m_jobDTJobStarted As Nullable(Of DateTime)
    Private m_jobDTJobComplete As Nullable(Of DateTime)
    Private m_jobDTJobClosed As Nullable(Of DateTime)
    ''' <summary>
    ''' Of the stage timestamps, latest status is the one that both New() and SetNewJobDefaults set
    ''' to a fresh time rather than Nothing.
    ''' </summary>
    Private m_jobDTLatestStatus As Nullable(Of DateTime)
    Private m_jobGroup As String = String.Empty
    Private m_jobText1 As String = String.Empty
    Private m_jobText2 As String = String.Empty
    Private m_jobText3 As String = String.Empty
    Private m_jobText4 As String = String.Empty
    Private m_jobText5 As String = String.Empty
    Private m_jobText6 As String = String.Empty
    Private m_jobText7 As String = String.Empty
    Private m_jobText8 As String = String.Empty
    Private m_jobText9 As String = String.Empty
    ''' <summary>
    ''' YesNo1 to YesNo6 are plain Booleans. After loading, a null column and a stored False both
    ''' read as False.
    ''' </summary>
    Private m_jobYesNo1 As Boolean
    Private m_jobYesNo2 As Boolean
    Private m_jobYesNo3 As Boolean
    Private m_jobYesNo4 As Boolean
    Private m_jobYesNo5 As Boolean
    Private m_jobYesNo6 As Boolean
    ''' <summary>
    ''' NumericLong1 to NumericLong9 are Int32. A null column leaves 0, so once loaded, 0 and null
    ''' cannot be told apart.
    ''' </summary>
    Private m_jobNumericLong1 As Int32
    Private m_jobNumericLong2 As Int32
    Private m_jobNumericLong3 As Int32
    Private m_jobNumericLong4 As Int32
    Private m_jobNumericLong5 As Int32
    Private m_jobNumericLong6 As Int32
    Private m_jobNumericLong7 As Int32
    Private m_jobNumericLong8 As Int32
    Private m_jobNumericLong9 As Int32
    ''' <summary>
    ''' NumericSng1 to NumericSng9 are Single, so they hold binary approximations, unlike the
    ''' Decimal currency fields below.
    ''' </summary>
    Private m_jobNumericSng1 As Single
    Private m_jobNumericSng2 As Single
    Private m_jobNumericSng3 As Single
    Private m_jobNumericSng4 As Single
    Private m_jobNumericSng5 As Single
    Private m_jobNumericSng6 As Single
    Private m_jobNumericSng7 As Single
    Private m_jobNumericSng8 As Single
    Private m_jobNumericSng9 As Single
    ''' <summary>
    ''' Currency1 to Currency6 and jobCost are Decimal, so a value such as 0.1 is held exactly and
    ''' 0.1 plus 0.2 gives exactly 0.3.
    ''' </summary>
    Private m_jobCurrency1 As Decimal
    Private m_jobCurrency2 As Decimal
    Private m_jobCurrency3 As Decimal
    Private m_jobCurrency4 As Decimal
    Private m_jobCurrency5 As Decimal
    Private m_jobCurrency6 As Decimal
    ''' <summary>
    ''' Neither New() nor SetNewJobDefaults sets Date1 to Date3 or DateTime1 to DateTime3, so they
    ''' start as Nothing after New().
    ''' </summary>
    Private m_jobDate1 As Nullable(Of DateTime)
    Private m_jobDate2 As Nullable(Of DateTime)
    Private m_jobDate3 As Nullable(Of DateTime)
    Private m_jobDateTime1 As Nullable(Of DateTime)
    Private m_jobDateTime2 As Nullable(Of DateTime)
    Private m_jobDateTime3 As Nullable(Of DateTime)
    ''' <summary>
    ''' Memo1 has no length limit in its setter, like Notes, Products, Log and SiteAddress.
    ''' </summary>
    Private m_jobMemo1 As String = String.Empty
    Private m_jobProducts As String = String.Empty
    Private m_jobToContactName As String = String.Empty
    Private m_jobToContactTel As String = String.Empty
    Private m_jobToContactMob As String = String.Empty
    ''' <summary>
    ''' Account number and custom id are checked against 20 characters. Only response time, at 10,
    ''' has a shorter limit.
    ''' </summary>
    Private m_jobAccountNumber As String = String.Empty
    Private m_jobCustomID As String = String.Empty
    Private m_jobLog As String = String.Empty
    ''' <summary>
    ''' AccAction is an Int16 that SetNewJobDefaults does not reset, so a copy keeps the source
    ''' value.
    ''' </summary>
    Private m_jobAccAction As Int16
    Private m_jobPS As String = String.Empty
    Private m_jobPO As String = String.Empty
    Private m_jobTenantName As String = String.Empty
    Private m_jobTenantPhone As String = String.Empty
    ''' <summary>
    ''' Dispatch and required times both get a fresh time from New() and from SetNewJobDefaults.
    ''' </summary>
    Private m_jobDTDispatch As Nullable(Of DateTime)
    Private m_jobDTRequired As Nullable(Of DateTime)
    Private m_jobToAddressLine1 As String = String.Empty
    Private m_jobToAddressLine2 As String = String.Empty
    Private m_jobToSuburb As String = String.Empty
    Private m_jobToCity As String = String.Empty
    Private m_jobSiteAddress As String = String.Empty
    Private m_jobInvoiceRef As String = String.Empty
    ''' <summary>
    ''' EmailStatus is Int16 while ExportStatus is Int32. Both start at 0 from New() and are given
    ''' enum members only in SetNewJobDefaults.
    ''' </summary>
    Private m_jobEmailStatus As Int16
    ''' <summary>
    ''' Response time is the only field with a 10-character limit. SetNewJobDefaults empties it by
    ''' writing the field directly.
    ''' </summary>
    Private m_jobResponseTime As String = String.Empty
    Private m_jobDTJobAccepted As Nullable(Of DateTime)
    Private m_jobFromAddressLine1 As String = String.Empty
    Private m_jobFromAddressLine2 As String = String.Empty
    Private m_jobFromSuburb As String = String.Empty
    Private m_jobFromCity As String = String.Empty
    Private m_jobFromContactName As String = String.Empty
    Private m_jobFromContactTel As String = String.Empty
    Private m_jobFromContactMob As String = String.Empty
    ''' <summary>
    ''' List1 to List9 are checked against 50, the same limit as the client and address strings.
    ''' </summary>
    Private m_jobList1 As String = String.Empty
    Private m_jobList2 As String = String.Empty
    Private m_jobList3 As String = String.Empty
    Private m_jobList4 As String = String.Empty
    Private m_jobList5 As String = String.Empty
    Private m_jobList6 As String = String.Empty
    Private m_jobList7 As String = String.Empty
    Private m_jobList8 As String = String.Empty
    Private m_jobList9 As String = String.Empty
    ''' <summary>
    ''' End time is one of the six timestamps that New() starts at a fresh value.
    ''' </summary>
    Private m_jobDTEndTime As Nullable(Of DateTime)
    ''' <summary>
    ''' SetNewJobDefaults keeps ClientRID along with the client names.
    ''' </summary>
    Private m_jobClientRID As Int32
    Private m_jobExportStatus As Int32
    ''' <summary>
    ''' SetNewJobDefaults resets vehicle order to 0 but leaves jobVehicle, so a copy keeps the
    ''' vehicle text with an order of 0.
    ''' </summary>
    Private m_jobVehicleOrder As Int32
    ''' <summary>
    ''' Email address shares the 255-character limit of the Text fields.
    ''' </summary>
    Private m_jobEmailAddress As String = String.Empty
    ''' <summary>
    ''' Postcode is a part of ToAddress and FromAddress, but state and country are not.
    ''' </summary>
    Private m_jobToPostCode As String = String.Empty
    Private m_jobToState As String = String.Empty
    Private m_jobToCountry As String = String.Empty
    Private m_jobFromPostCode As String = String.Empty
    Private m_jobFromState As String = String.Empty
    Private m_jobFromCountry As String = String.Empty
    ''' <summary>
    ''' This is True after New() or SetNewJobDefaults and False after the row constructor. Binary
    ''' serialization stores and restores it, while XML leaves it out.
    ''' </summary>
    Private m_IsNewRecord As Boolean
    ''' <summary>
    ''' Dispatch centre defaults to 1, not 0. Both new records and rows with a null
    ''' jobDispatchCentreRID keep this value.
    ''' </summary>
    Private m_jobDispatchCentreRID As Int32 = 1
    ''' <summary>
    ''' SetNewJobDefaults touches neither this flag nor the dispatch centre id, so a copy keeps
    ''' both.
    ''' </summary>
    Private m_UseClientDispatchCentre As Boolean

#End Region

    ''' <summary>
    ''' Parameterless constructor, also the one XmlSerializer uses. Dispatch, latest status, new
    ''' job, required, scheduled and end times start at DateNowZeroSeconds, each from its own
    ''' call. Received, started, accepted, complete, closed and pending dispatch stay Nothing.
    ''' </summary>
    Public Sub New()
        ' XmlSerializer runs this constructor before reading elements. Each of these timestamps
        ' that the XML carries replaces the starting value, and each one it omits keeps it.
        m_jobDTDispatch = modDispatchGateUtilities.DateNowZeroSeconds()
        m_jobDTLatestStatus = modDispatchGateUtilities.DateNowZeroSeconds()
        m_jobDTNewJob = modDispatchGateUtilities.DateNowZeroSeconds()
        m_jobDTRequired = modDispatchGateUtilities.DateNowZeroSeconds()
        m_jobDTScheduledTime = modDispatchGateUtilities.DateNowZeroSeconds()
        m_jobDTEndTime = modDispatchGateUtilities.DateNowZeroSeconds()

        ' A record built this way counts as new until a caller sets IsNewRecord to False. The
        ' row constructor never sets it, so loaded records read False.
        m_IsNewRecord = True
    End Sub

    ''' <summary>
    ''' Binary deserialization skips the NonSerialized validator, so the setters get a new one.
    ''' </summary>
    <Runtime.Serialization.OnDeserialized()> Private Sub OnDeserialized(ByVal context As Runtime.Serialization.StreamingContext)
        ' By the time this runs, the formatter has already restored every other field,
        ' m_IsNewRecord included. Only the validator is replaced, so any text it had collected
        ' before serialization does not come across.
        dgv = New DispatchGateValidation
    End Sub

    ''' <summary>
    ''' Turns the current record into a new job. It keeps the clients, addresses, contacts,
    ''' vehicle, notes, custom fields, log, invoice reference and dispatch centre. Identity goes
    ''' to 0, progress timestamps are cleared, schedule timestamps restart at DateNowZeroSeconds
    ''' and IsNewRecord becomes True. Whatever dgv has already collected is left as it is.
    ''' </summary>
    Public Sub SetNewJobDefaults()
        ' Every write here goes to a private field, not a property. None of them passes through
        ' dgv, so this call adds nothing to ValidationErrors.
        With Me
            ' Dispatch and end time restart at a fresh time, the same starting values that New()
            ' gives a record.
            .m_jobDTDispatch = modDispatchGateUtilities.DateNowZeroSeconds()
            .m_jobDTEndTime = modDispatchGateUtilities.DateNowZeroSeconds()
            ' Accepted, closed, complete, received, started and pending dispatch go back to
            ' Nothing, so the copy carries no progress from the job it was made from.
            .m_jobDTJobAccepted = Nothing
            .m_jobDTJobClosed = Nothing
            .m_jobDTJobComplete = Nothing
            .m_jobDTJobReceived = Nothing
            .m_jobDTJobStarted = Nothing
            ' Latest status gets a fresh time even though every progress stage is cleared, so the
            ' copy still has this value set.
            .m_jobDTLatestStatus = modDispatchGateUtilities.DateNowZeroSeconds() ' Needed to maintain legacy "NewJobAssigned" procedure
            ' New-job, required and scheduled times also restart, so the copy keeps no schedule
            ' from its source.
            .m_jobDTNewJob = modDispatchGateUtilities.DateNowZeroSeconds()
            .m_jobDTPendingDispatch = Nothing
            .m_jobDTRequired = modDispatchGateUtilities.DateNowZeroSeconds()
            .m_jobDTScheduledTime = modDispatchGateUtilities.DateNowZeroSeconds()
            ' The enum members are stored in the Int16 and Int32 fields by implicit conversion.
            .m_jobEmailStatus = DispatchGateEnums.EmailStatus.NoEmail
            .m_jobExportStatus = DispatchGateEnums.JobExportStatus.None
            ' jobJobNumber and jobJobRID go to 0 so the record no longer refers to the source
            ' job's row or number.
            .m_jobJobNumber = 0
            .m_jobJobRID = 0
            ' The field is assigned directly, so the 10-character check in the jobResponseTime
            ' setter is not involved.
            .m_jobResponseTime = String.Empty
            ' Status restarts at NewJob, whereas the other ids reset here go to 0.
            .m_jobSusRID = DispatchGateEnums.JobStatus.NewJob
            ' Vehicle order goes back to 0 while jobVehicle is left as it was.
            .m_jobVehicleOrder = 0
            ' After this the copy reads as new, the same as a record built by New().
            .m_IsNewRecord = True
        End With
    End Sub

    ''' <summary>
    ''' Returns the text the validator has collected from setter calls. It is String.Empty when
    ''' nothing has been recorded. XmlIgnore keeps it out of the XML.
    ''' </summary>
    <XmlIgnore()> Public ReadOnly Property ValidationErrors() As String
        Get
            ' The Nothing test covers a validator that was never created. In that case, and when
            ' its text is empty, the property returns String.Empty and never Nothing. When there
            ' is text, dgv.ToString is evaluated twice.
            If dgv IsNot Nothing AndAlso Not String.IsNullOrEmpty(dgv.ToString) Then
                Return dgv.ToString
            End If
            Return String.Empty
        End Get
    End Property

    ''' <summary>
    ''' Each ElementName literal matches its property name. Renaming a property keeps existing XML
    ''' readable only if the literal in its XmlElement attribute stays unchanged.
    ''' </summary>
    <XmlElement(ElementName:="AllowBlankClient")> Public Property AllowBlankClient() As Boolean
        Get
            Return Me.m_AllowBlankClient
        End Get
        Set(ByVal value As Boolean)
            Me.m_AllowBlankClient = value
        End Set
    End Property
    ''' <summary>
    ''' This is a plain pass-through with no range check. The same holds for every Integer, Boolean,
    ''' Decimal, Single and date property in this class.
    ''' </summary>
    <XmlElement(ElementName:="ClientDefaultVehicle")> Public Property ClientDefaultVehicle() As Integer
        Get
            Return Me.m_ClientDefaultVehicle
        End Get
        Set(ByVal value As Integer)
            Me.m_ClientDefaultVehicle = value
        End Set
    End Property
    ''' <summary>
    ''' Any Int32 is stored, including 0 and negative values.
    ''' </summary>
    <XmlElement(ElementName:="Duration")> Public Property Duration() As Int32
        Get
            Return Me.m_Duration
        End Get
        Set(ByVal value As Int32)
            Me.m_Duration = value
        End Set
    End Property
    ''' <summary>
    ''' The setter leaves IsNewRecord as it is. The id and the flag are set independently of each
    ''' other.
    ''' </summary>
    <XmlElement(ElementName:="jobJobRID")> Public Property jobJobRID() As Int32
        Get
            Return Me.m_jobJobRID
        End Get
        Set(ByVal value As Int32)
            Me.m_jobJobRID = value
        End Set
    End Property
    ''' <summary>
    ''' No uniqueness or range check is made. SetNewJobDefaults puts the number back to 0.
    ''' </summary>
    <XmlElement(ElementName:="jobJobNumber")> Public Property jobJobNumber() As Int32
        Get
            Return Me.m_jobJobNumber
        End Get
        Set(ByVal value As Int32)
            Me.m_jobJobNumber = value
        End Set
    End Property
    <XmlElement(ElementName:="jobClientRef")> Public Property jobClientRef() As String
        Get
            Return Me.m_jobClientRef
        End Get
        Set(ByVal value As String)
            ' Each checked setter stores what ValidateLength returns for the given name and
            ' limit, and passes its own property name as a string literal. Keep that literal
            ' in step when renaming a property. Client, address, contact, vehicle, type, rep,
            ' group, tenant, invoice, list, postcode, state and country fields use a limit of
            ' 50.
            Me.m_jobClientRef = dgv.ValidateLength("jobClientRef", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' FromClient is the first part of FromAddress whenever it is not blank.
    ''' </summary>
    <XmlElement(ElementName:="jobFromClient")> Public Property jobFromClient() As String
        Get
            Return Me.m_jobFromClient
        End Get
        Set(ByVal value As String)
            Me.m_jobFromClient = dgv.ValidateLength("jobFromClient", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' ToClient is the first part of ToAddress. If it is set to blank or all-space text, it is
    ''' dropped and the next non-blank part comes first.
    ''' </summary>
    <XmlElement(ElementName:="jobToClient")> Public Property jobToClient() As String
        Get
            Return Me.m_jobToClient
        End Get
        Set(ByVal value As String)
            Me.m_jobToClient = dgv.ValidateLength("jobToClient", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Payment by is checked against 50, like the client fields.
    ''' </summary>
    <XmlElement(ElementName:="jobPaymentBy")> Public Property jobPaymentBy() As String
        Get
            Return Me.m_jobPaymentBy
        End Get
        Set(ByVal value As String)
            Me.m_jobPaymentBy = dgv.ValidateLength("jobPaymentBy", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Any Decimal value, negative included, is stored as given.
    ''' </summary>
    <XmlElement(ElementName:="jobCost")> Public Property jobCost() As Decimal
        Get
            Return Me.m_jobCost
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCost = value
        End Set
    End Property
    <XmlElement(ElementName:="jobVehicle")> Public Property jobVehicle() As String
        Get
            Return Me.m_jobVehicle
        End Get
        Set(ByVal value As String)
            Me.m_jobVehicle = dgv.ValidateLength("jobVehicle", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobType")> Public Property jobType() As String
        Get
            Return Me.m_jobType
        End Get
        Set(ByVal value As String)
            Me.m_jobType = dgv.ValidateLength("jobType", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' SetNewJobDefaults keeps notes, and there is no length check, so text of any length set here
    ''' survives a copy.
    ''' </summary>
    <XmlElement(ElementName:="jobNotes")> Public Property jobNotes() As String
        Get
            Return Me.m_jobNotes
        End Get
        Set(ByVal value As String)
            ' jobNotes is stored without a length check. The other unchecked strings are
            ' jobMemo1, jobProducts, jobLog and jobSiteAddress.
            Me.m_jobNotes = value
        End Set
    End Property
    <XmlElement(ElementName:="jobRep")> Public Property jobRep() As String
        Get
            Return Me.m_jobRep
        End Get
        Set(ByVal value As String)
            Me.m_jobRep = dgv.ValidateLength("jobRep", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Any Int32 is stored. Nothing checks it against the JobStatus members that SetNewJobDefaults
    ''' uses.
    ''' </summary>
    <XmlElement(ElementName:="jobSusRID")> Public Property jobSusRID() As Int32
        Get
            Return Me.m_jobSusRID
        End Get
        Set(ByVal value As Int32)
            Me.m_jobSusRID = value
        End Set
    End Property
    ''' <summary>
    ''' Any Int32 is accepted. 0 is also what a null column in the row leaves.
    ''' </summary>
    <XmlElement(ElementName:="jobZonRID")> Public Property jobZonRID() As Int32
        Get
            Return Me.m_jobZonRID
        End Get
        Set(ByVal value As Int32)
            Me.m_jobZonRID = value
        End Set
    End Property
    ''' <summary>
    ''' Each date setter accepts Nothing and any DateTime. No order between stages is enforced, so a
    ''' complete time earlier than a started time is stored as given.
    ''' </summary>
    <XmlElement(ElementName:="jobDTScheduledTime")> Public Property jobDTScheduledTime() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTScheduledTime
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTScheduledTime = value
        End Set
    End Property
    ''' <summary>
    ''' Values set through this setter or any other date setter are stored as given. Only the
    ''' constructor and SetNewJobDefaults call DateNowZeroSeconds.
    ''' </summary>
    <XmlElement(ElementName:="jobDTNewJob")> Public Property jobDTNewJob() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTNewJob
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTNewJob = value
        End Set
    End Property
    ''' <summary>
    ''' New() gives pending dispatch no starting time, and SetNewJobDefaults clears it.
    ''' </summary>
    <XmlElement(ElementName:="jobDTPendingDispatch")> Public Property jobDTPendingDispatch() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTPendingDispatch
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTPendingDispatch = value
        End Set
    End Property
    ''' <summary>
    ''' Received is one of the progress stages that New() leaves at Nothing.
    ''' </summary>
    <XmlElement(ElementName:="jobDTJobReceived")> Public Property jobDTJobReceived() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTJobReceived
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTJobReceived = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDTJobStarted")> Public Property jobDTJobStarted() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTJobStarted
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTJobStarted = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDTJobComplete")> Public Property jobDTJobComplete() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTJobComplete
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTJobComplete = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDTJobClosed")> Public Property jobDTJobClosed() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTJobClosed
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTJobClosed = value
        End Set
    End Property
    ''' <summary>
    ''' Latest status is stored on its own. Setting another stage, such as jobDTJobComplete, does
    ''' not update it.
    ''' </summary>
    <XmlElement(ElementName:="jobDTLatestStatus")> Public Property jobDTLatestStatus() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTLatestStatus
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTLatestStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Group uses the 50-character limit.
    ''' </summary>
    <XmlElement(ElementName:="jobGroup")> Public Property jobGroup() As String
        Get
            Return Me.m_jobGroup
        End Get
        Set(ByVal value As String)
            Me.m_jobGroup = dgv.ValidateLength("jobGroup", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' SetNewJobDefaults keeps all of Text1 to Text9.
    ''' </summary>
    <XmlElement(ElementName:="jobText1")> Public Property jobText1() As String
        Get
            Return Me.m_jobText1
        End Get
        Set(ByVal value As String)
            ' jobText1 to jobText9 and jobEmailAddress are checked against 255.
            Me.m_jobText1 = dgv.ValidateLength("jobText1", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText2")> Public Property jobText2() As String
        Get
            Return Me.m_jobText2
        End Get
        Set(ByVal value As String)
            Me.m_jobText2 = dgv.ValidateLength("jobText2", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText3")> Public Property jobText3() As String
        Get
            Return Me.m_jobText3
        End Get
        Set(ByVal value As String)
            Me.m_jobText3 = dgv.ValidateLength("jobText3", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText4")> Public Property jobText4() As String
        Get
            Return Me.m_jobText4
        End Get
        Set(ByVal value As String)
            Me.m_jobText4 = dgv.ValidateLength("jobText4", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText5")> Public Property jobText5() As String
        Get
            Return Me.m_jobText5
        End Get
        Set(ByVal value As String)
            Me.m_jobText5 = dgv.ValidateLength("jobText5", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText6")> Public Property jobText6() As String
        Get
            Return Me.m_jobText6
        End Get
        Set(ByVal value As String)
            Me.m_jobText6 = dgv.ValidateLength("jobText6", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText7")> Public Property jobText7() As String
        Get
            Return Me.m_jobText7
        End Get
        Set(ByVal value As String)
            Me.m_jobText7 = dgv.ValidateLength("jobText7", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText8")> Public Property jobText8() As String
        Get
            Return Me.m_jobText8
        End Get
        Set(ByVal value As String)
            Me.m_jobText8 = dgv.ValidateLength("jobText8", value, 255)
        End Set
    End Property
    <XmlElement(ElementName:="jobText9")> Public Property jobText9() As String
        Get
            Return Me.m_jobText9
        End Get
        Set(ByVal value As String)
            Me.m_jobText9 = dgv.ValidateLength("jobText9", value, 255)
        End Set
    End Property
    ''' <summary>
    ''' If XML read into a record has no element for this property, the field keeps its default of
    ''' False.
    ''' </summary>
    <XmlElement(ElementName:="jobYesNo1")> Public Property jobYesNo1() As Boolean
        Get
            Return Me.m_jobYesNo1
        End Get
        Set(ByVal value As Boolean)
            Me.m_jobYesNo1 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobYesNo2")> Public Property jobYesNo2() As Boolean
        Get
            Return Me.m_jobYesNo2
        End Get
        Set(ByVal value As Boolean)
            Me.m_jobYesNo2 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobYesNo3")> Public Property jobYesNo3() As Boolean
        Get
            Return Me.m_jobYesNo3
        End Get
        Set(ByVal value As Boolean)
            Me.m_jobYesNo3 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobYesNo4")> Public Property jobYesNo4() As Boolean
        Get
            Return Me.m_jobYesNo4
        End Get
        Set(ByVal value As Boolean)
            Me.m_jobYesNo4 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobYesNo5")> Public Property jobYesNo5() As Boolean
        Get
            Return Me.m_jobYesNo5
        End Get
        Set(ByVal value As Boolean)
            Me.m_jobYesNo5 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobYesNo6")> Public Property jobYesNo6() As Boolean
        Get
            Return Me.m_jobYesNo6
        End Get
        Set(ByVal value As Boolean)
            Me.m_jobYesNo6 = value
        End Set
    End Property
    ''' <summary>
    ''' XML without this element leaves 0, just as a null column does in the row constructor.
    ''' </summary>
    <XmlElement(ElementName:="jobNumericLong1")> Public Property jobNumericLong1() As Int32
        Get
            Return Me.m_jobNumericLong1
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong1 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong2")> Public Property jobNumericLong2() As Int32
        Get
            Return Me.m_jobNumericLong2
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong2 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong3")> Public Property jobNumericLong3() As Int32
        Get
            Return Me.m_jobNumericLong3
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong3 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong4")> Public Property jobNumericLong4() As Int32
        Get
            Return Me.m_jobNumericLong4
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong4 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong5")> Public Property jobNumericLong5() As Int32
        Get
            Return Me.m_jobNumericLong5
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong5 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong6")> Public Property jobNumericLong6() As Int32
        Get
            Return Me.m_jobNumericLong6
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong6 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong7")> Public Property jobNumericLong7() As Int32
        Get
            Return Me.m_jobNumericLong7
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong7 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong8")> Public Property jobNumericLong8() As Int32
        Get
            Return Me.m_jobNumericLong8
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong8 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericLong9")> Public Property jobNumericLong9() As Int32
        Get
            Return Me.m_jobNumericLong9
        End Get
        Set(ByVal value As Int32)
            Me.m_jobNumericLong9 = value
        End Set
    End Property
    ''' <summary>
    ''' Near 123456 the gap between Single values is 0.0078125, so 123456.789 is stored as
    ''' 123456.7890625.
    ''' </summary>
    <XmlElement(ElementName:="jobNumericSng1")> Public Property jobNumericSng1() As Single
        Get
            Return Me.m_jobNumericSng1
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng1 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng2")> Public Property jobNumericSng2() As Single
        Get
            Return Me.m_jobNumericSng2
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng2 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng3")> Public Property jobNumericSng3() As Single
        Get
            Return Me.m_jobNumericSng3
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng3 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng4")> Public Property jobNumericSng4() As Single
        Get
            Return Me.m_jobNumericSng4
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng4 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng5")> Public Property jobNumericSng5() As Single
        Get
            Return Me.m_jobNumericSng5
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng5 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng6")> Public Property jobNumericSng6() As Single
        Get
            Return Me.m_jobNumericSng6
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng6 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng7")> Public Property jobNumericSng7() As Single
        Get
            Return Me.m_jobNumericSng7
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng7 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng8")> Public Property jobNumericSng8() As Single
        Get
            Return Me.m_jobNumericSng8
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng8 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobNumericSng9")> Public Property jobNumericSng9() As Single
        Get
            Return Me.m_jobNumericSng9
        End Get
        Set(ByVal value As Single)
            Me.m_jobNumericSng9 = value
        End Set
    End Property
    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits, so an amount such as 12345.6789 is kept exactly.
    ''' </summary>
    <XmlElement(ElementName:="jobCurrency1")> Public Property jobCurrency1() As Decimal
        Get
            Return Me.m_jobCurrency1
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCurrency1 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobCurrency2")> Public Property jobCurrency2() As Decimal
        Get
            Return Me.m_jobCurrency2
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCurrency2 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobCurrency3")> Public Property jobCurrency3() As Decimal
        Get
            Return Me.m_jobCurrency3
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCurrency3 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobCurrency4")> Public Property jobCurrency4() As Decimal
        Get
            Return Me.m_jobCurrency4
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCurrency4 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobCurrency5")> Public Property jobCurrency5() As Decimal
        Get
            Return Me.m_jobCurrency5
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCurrency5 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobCurrency6")> Public Property jobCurrency6() As Decimal
        Get
            Return Me.m_jobCurrency6
        End Get
        Set(ByVal value As Decimal)
            Me.m_jobCurrency6 = value
        End Set
    End Property
    ''' <summary>
    ''' No time part is removed here. A value of 14:30 on some day keeps its 14:30.
    ''' </summary>
    <XmlElement(ElementName:="jobDate1")> Public Property jobDate1() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDate1
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDate1 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDate2")> Public Property jobDate2() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDate2
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDate2 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDate3")> Public Property jobDate3() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDate3
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDate3 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDateTime1")> Public Property jobDateTime1() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDateTime1
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDateTime1 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDateTime2")> Public Property jobDateTime2() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDateTime2
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDateTime2 = value
        End Set
    End Property
    <XmlElement(ElementName:="jobDateTime3")> Public Property jobDateTime3() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDateTime3
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDateTime3 = value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores its value as given, so Nothing can end up here even though the field
    ''' starts as String.Empty.
    ''' </summary>
    <XmlElement(ElementName:="jobMemo1")> Public Property jobMemo1() As String
        Get
            Return Me.m_jobMemo1
        End Get
        Set(ByVal value As String)
            Me.m_jobMemo1 = value
        End Set
    End Property
    ''' <summary>
    ''' SetNewJobDefaults does not reset products, so a copy keeps the source text.
    ''' </summary>
    <XmlElement(ElementName:="jobProducts")> Public Property jobProducts() As String
        Get
            Return Me.m_jobProducts
        End Get
        Set(ByVal value As String)
            Me.m_jobProducts = value
        End Set
    End Property
    ''' <summary>
    ''' The contact name, telephone and mobile fields, on both the To and From sides, stay out of
    ''' ToAddress and FromAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobToContactName")> Public Property jobToContactName() As String
        Get
            Return Me.m_jobToContactName
        End Get
        Set(ByVal value As String)
            Me.m_jobToContactName = dgv.ValidateLength("jobToContactName", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobToContactTel")> Public Property jobToContactTel() As String
        Get
            Return Me.m_jobToContactTel
        End Get
        Set(ByVal value As String)
            Me.m_jobToContactTel = dgv.ValidateLength("jobToContactTel", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobToContactMob")> Public Property jobToContactMob() As String
        Get
            Return Me.m_jobToContactMob
        End Get
        Set(ByVal value As String)
            Me.m_jobToContactMob = dgv.ValidateLength("jobToContactMob", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Every assignment reaches the validator, so setting the same over-long value twice is checked
    ''' twice.
    ''' </summary>
    <XmlElement(ElementName:="jobAccountNumber")> Public Property jobAccountNumber() As String
        Get
            Return Me.m_jobAccountNumber
        End Get
        Set(ByVal value As String)
            ' jobAccountNumber and jobCustomID are checked against 20.
            Me.m_jobAccountNumber = dgv.ValidateLength("jobAccountNumber", value, 20)
        End Set
    End Property
    <XmlElement(ElementName:="jobCustomID")> Public Property jobCustomID() As String
        Get
            Return Me.m_jobCustomID
        End Get
        Set(ByVal value As String)
            Me.m_jobCustomID = dgv.ValidateLength("jobCustomID", value, 20)
        End Set
    End Property
    ''' <summary>
    ''' SetNewJobDefaults does not reset the log, so a copy starts with the source log text.
    ''' </summary>
    <XmlElement(ElementName:="jobLog")> Public Property jobLog() As String
        Get
            Return Me.m_jobLog
        End Get
        Set(ByVal value As String)
            Me.m_jobLog = value
        End Set
    End Property
    ''' <summary>
    ''' If a caller passes an Integer such as 40000, the conversion to Int16 throws an
    ''' OverflowException before the setter runs.
    ''' </summary>
    <XmlElement(ElementName:="jobAccAction")> Public Property jobAccAction() As Int16
        Get
            Return Me.m_jobAccAction
        End Get
        Set(ByVal value As Int16)
            Me.m_jobAccAction = value
        End Set
    End Property
    ''' <summary>
    ''' PS and PO are the only fields with a 100-character limit.
    ''' </summary>
    <XmlElement(ElementName:="jobPS")> Public Property jobPS() As String
        Get
            Return Me.m_jobPS
        End Get
        Set(ByVal value As String)
            ' jobPS and jobPO are checked against 100.
            Me.m_jobPS = dgv.ValidateLength("jobPS", value, 100)
        End Set
    End Property
    <XmlElement(ElementName:="jobPO")> Public Property jobPO() As String
        Get
            Return Me.m_jobPO
        End Get
        Set(ByVal value As String)
            Me.m_jobPO = dgv.ValidateLength("jobPO", value, 100)
        End Set
    End Property
    ''' <summary>
    ''' The tenant fields use the 50-character limit, and SetNewJobDefaults keeps them.
    ''' </summary>
    <XmlElement(ElementName:="jobTenantName")> Public Property jobTenantName() As String
        Get
            Return Me.m_jobTenantName
        End Get
        Set(ByVal value As String)
            Me.m_jobTenantName = dgv.ValidateLength("jobTenantName", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobTenantPhone")> Public Property jobTenantPhone() As String
        Get
            Return Me.m_jobTenantPhone
        End Get
        Set(ByVal value As String)
            Me.m_jobTenantPhone = dgv.ValidateLength("jobTenantPhone", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Dispatch time gets a fresh value from New() and from SetNewJobDefaults. The row constructor
    ''' copies it only from a non-null column.
    ''' </summary>
    <XmlElement(ElementName:="jobDTDispatch")> Public Property jobDTDispatch() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTDispatch
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTDispatch = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing links required time to scheduled time or dispatch time, and each is stored
    ''' independently.
    ''' </summary>
    <XmlElement(ElementName:="jobDTRequired")> Public Property jobDTRequired() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTRequired
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTRequired = value
        End Set
    End Property
    <XmlElement(ElementName:="jobToAddressLine1")> Public Property jobToAddressLine1() As String
        Get
            Return Me.m_jobToAddressLine1
        End Get
        Set(ByVal value As String)
            Me.m_jobToAddressLine1 = dgv.ValidateLength("jobToAddressLine1", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobToAddressLine2")> Public Property jobToAddressLine2() As String
        Get
            Return Me.m_jobToAddressLine2
        End Get
        Set(ByVal value As String)
            Me.m_jobToAddressLine2 = dgv.ValidateLength("jobToAddressLine2", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Suburb comes fourth in ToAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobToSuburb")> Public Property jobToSuburb() As String
        Get
            Return Me.m_jobToSuburb
        End Get
        Set(ByVal value As String)
            Me.m_jobToSuburb = dgv.ValidateLength("jobToSuburb", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' City comes fifth in ToAddress, just before the postcode.
    ''' </summary>
    <XmlElement(ElementName:="jobToCity")> Public Property jobToCity() As String
        Get
            Return Me.m_jobToCity
        End Get
        Set(ByVal value As String)
            Me.m_jobToCity = dgv.ValidateLength("jobToCity", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Site address has no length check, and neither ToAddress nor FromAddress uses it.
    ''' </summary>
    <XmlElement(ElementName:="jobSiteAddress")> Public Property jobSiteAddress() As String
        Get
            Return Me.m_jobSiteAddress
        End Get
        Set(ByVal value As String)
            Me.m_jobSiteAddress = value
        End Set
    End Property
    ''' <summary>
    ''' SetNewJobDefaults keeps the invoice reference, so a copy carries the source value.
    ''' </summary>
    <XmlElement(ElementName:="jobInvoiceRef")> Public Property jobInvoiceRef() As String
        Get
            Return Me.m_jobInvoiceRef
        End Get
        Set(ByVal value As String)
            Me.m_jobInvoiceRef = dgv.ValidateLength("jobInvoiceRef", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobEmailStatus")> Public Property jobEmailStatus() As Int16
        Get
            Return Me.m_jobEmailStatus
        End Get
        Set(ByVal value As Int16)
            Me.m_jobEmailStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Assigning through this setter applies the 10-character check. SetNewJobDefaults does not,
    ''' because it writes the field directly.
    ''' </summary>
    <XmlElement(ElementName:="jobResponseTime")> Public Property jobResponseTime() As String
        Get
            Return Me.m_jobResponseTime
        End Get
        Set(ByVal value As String)
            ' jobResponseTime is checked against 10.
            Me.m_jobResponseTime = dgv.ValidateLength("jobResponseTime", value, 10)
        End Set
    End Property
    ''' <summary>
    ''' Accepted is Nothing after New(), and SetNewJobDefaults clears it.
    ''' </summary>
    <XmlElement(ElementName:="jobDTJobAccepted")> Public Property jobDTJobAccepted() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTJobAccepted
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTJobAccepted = value
        End Set
    End Property
    <XmlElement(ElementName:="jobFromAddressLine1")> Public Property jobFromAddressLine1() As String
        Get
            Return Me.m_jobFromAddressLine1
        End Get
        Set(ByVal value As String)
            Me.m_jobFromAddressLine1 = dgv.ValidateLength("jobFromAddressLine1", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobFromAddressLine2")> Public Property jobFromAddressLine2() As String
        Get
            Return Me.m_jobFromAddressLine2
        End Get
        Set(ByVal value As String)
            Me.m_jobFromAddressLine2 = dgv.ValidateLength("jobFromAddressLine2", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' From suburb comes fourth in FromAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobFromSuburb")> Public Property jobFromSuburb() As String
        Get
            Return Me.m_jobFromSuburb
        End Get
        Set(ByVal value As String)
            Me.m_jobFromSuburb = dgv.ValidateLength("jobFromSuburb", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' From city comes fifth in FromAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobFromCity")> Public Property jobFromCity() As String
        Get
            Return Me.m_jobFromCity
        End Get
        Set(ByVal value As String)
            Me.m_jobFromCity = dgv.ValidateLength("jobFromCity", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' The From contact fields are not part of FromAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobFromContactName")> Public Property jobFromContactName() As String
        Get
            Return Me.m_jobFromContactName
        End Get
        Set(ByVal value As String)
            Me.m_jobFromContactName = dgv.ValidateLength("jobFromContactName", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobFromContactTel")> Public Property jobFromContactTel() As String
        Get
            Return Me.m_jobFromContactTel
        End Get
        Set(ByVal value As String)
            Me.m_jobFromContactTel = dgv.ValidateLength("jobFromContactTel", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobFromContactMob")> Public Property jobFromContactMob() As String
        Get
            Return Me.m_jobFromContactMob
        End Get
        Set(ByVal value As String)
            Me.m_jobFromContactMob = dgv.ValidateLength("jobFromContactMob", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' The list fields use the 50-character limit, and SetNewJobDefaults keeps them.
    ''' </summary>
    <XmlElement(ElementName:="jobList1")> Public Property jobList1() As String
        Get
            Return Me.m_jobList1
        End Get
        Set(ByVal value As String)
            Me.m_jobList1 = dgv.ValidateLength("jobList1", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList2")> Public Property jobList2() As String
        Get
            Return Me.m_jobList2
        End Get
        Set(ByVal value As String)
            Me.m_jobList2 = dgv.ValidateLength("jobList2", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList3")> Public Property jobList3() As String
        Get
            Return Me.m_jobList3
        End Get
        Set(ByVal value As String)
            Me.m_jobList3 = dgv.ValidateLength("jobList3", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList4")> Public Property jobList4() As String
        Get
            Return Me.m_jobList4
        End Get
        Set(ByVal value As String)
            Me.m_jobList4 = dgv.ValidateLength("jobList4", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList5")> Public Property jobList5() As String
        Get
            Return Me.m_jobList5
        End Get
        Set(ByVal value As String)
            Me.m_jobList5 = dgv.ValidateLength("jobList5", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList6")> Public Property jobList6() As String
        Get
            Return Me.m_jobList6
        End Get
        Set(ByVal value As String)
            Me.m_jobList6 = dgv.ValidateLength("jobList6", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList7")> Public Property jobList7() As String
        Get
            Return Me.m_jobList7
        End Get
        Set(ByVal value As String)
            Me.m_jobList7 = dgv.ValidateLength("jobList7", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList8")> Public Property jobList8() As String
        Get
            Return Me.m_jobList8
        End Get
        Set(ByVal value As String)
            Me.m_jobList8 = dgv.ValidateLength("jobList8", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobList9")> Public Property jobList9() As String
        Get
            Return Me.m_jobList9
        End Get
        Set(ByVal value As String)
            Me.m_jobList9 = dgv.ValidateLength("jobList9", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' Nothing stops an end time earlier than the dispatch time.
    ''' </summary>
    <XmlElement(ElementName:="jobDTEndTime")> Public Property jobDTEndTime() As Nullable(Of DateTime)
        Get
            Return Me.m_jobDTEndTime
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.m_jobDTEndTime = value
        End Set
    End Property
    ''' <summary>
    ''' Any Int32 is stored. No check ties it to the client name fields.
    ''' </summary>
    <XmlElement(ElementName:="jobClientRID")> Public Property jobClientRID() As Int32
        Get
            Return Me.m_jobClientRID
        End Get
        Set(ByVal value As Int32)
            Me.m_jobClientRID = value
        End Set
    End Property
    ''' <summary>
    ''' Export status is Int32, wider than the Int16 email status.
    ''' </summary>
    <XmlElement(ElementName:="jobExportStatus")> Public Property jobExportStatus() As Int32
        Get
            Return Me.m_jobExportStatus
        End Get
        Set(ByVal value As Int32)
            Me.m_jobExportStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Any Int32 is stored. SetNewJobDefaults is the only member that resets it.
    ''' </summary>
    <XmlElement(ElementName:="jobVehicleOrder")> Public Property jobVehicleOrder() As Int32
        Get
            Return Me.m_jobVehicleOrder
        End Get
        Set(ByVal value As Int32)
            Me.m_jobVehicleOrder = value
        End Set
    End Property
    ''' <summary>
    ''' Only a length call is made here, and no address format test appears in this class.
    ''' </summary>
    <XmlElement(ElementName:="jobEmailAddress")> Public Property jobEmailAddress() As String
        Get
            Return Me.m_jobEmailAddress
        End Get
        Set(ByVal value As String)
            Me.m_jobEmailAddress = dgv.ValidateLength("jobEmailAddress", value, 255)
        End Set
    End Property
    ''' <summary>
    ''' To postcode is the last part of ToAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobToPostCode")> Public Property jobToPostCode() As String
        Get
            Return Me.m_jobToPostCode
        End Get
        Set(ByVal value As String)
            Me.m_jobToPostCode = dgv.ValidateLength("jobToPostCode", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' To state is not part of ToAddress, so changing it leaves ToAddress unchanged.
    ''' </summary>
    <XmlElement(ElementName:="jobToState")> Public Property jobToState() As String
        Get
            Return Me.m_jobToState
        End Get
        Set(ByVal value As String)
            Me.m_jobToState = dgv.ValidateLength("jobToState", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobToCountry")> Public Property jobToCountry() As String
        Get
            Return Me.m_jobToCountry
        End Get
        Set(ByVal value As String)
            Me.m_jobToCountry = dgv.ValidateLength("jobToCountry", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' From postcode is the last part of FromAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobFromPostCode")> Public Property jobFromPostCode() As String
        Get
            Return Me.m_jobFromPostCode
        End Get
        Set(ByVal value As String)
            Me.m_jobFromPostCode = dgv.ValidateLength("jobFromPostCode", value, 50)
        End Set
    End Property
    ''' <summary>
    ''' From state and from country stay out of FromAddress.
    ''' </summary>
    <XmlElement(ElementName:="jobFromState")> Public Property jobFromState() As String
        Get
            Return Me.m_jobFromState
        End Get
        Set(ByVal value As String)
            Me.m_jobFromState = dgv.ValidateLength("jobFromState", value, 50)
        End Set
    End Property
    <XmlElement(ElementName:="jobFromCountry")> Public Property jobFromCountry() As String
        Get
            Return Me.m_jobFromCountry
        End Get
        Set(ByVal value As String)
            Me.m_jobFromCountry = dgv.ValidateLength("jobFromCountry", value, 50)
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of XML. A record read back from XML runs New(), so it
    ''' comes back with IsNewRecord True whatever it was when written.
    ''' </summary>
    <XmlIgnore()> Public Property IsNewRecord() As Boolean
        Get
            Return Me.m_IsNewRecord
        End Get
        Set(ByVal value As Boolean)
            ' Setting the flag does not touch jobJobRID or any other field.
            Me.m_IsNewRecord = value
        End Set
    End Property

    <XmlIgnore()> ReadOnly Property ToAddress() As String
        Get

            Dim sbAddress As New StringBuilder()
            Dim separator As String = String.Empty
            ' The separator stays empty until the first part is written. This keeps a leading
            ' ", " off the result when the client or earlier parts are blank.
            If Not String.IsNullOrEmpty(Me.m_jobToClient.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobToClient.Trim)
                ' Once any part is written, the separator stays ", " for every later part.
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobToAddressLine1.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobToAddressLine1.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobToAddressLine2.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobToAddressLine2.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobToSuburb.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobToSuburb.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobToCity.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobToCity.Trim)
                separator = ", "
            End If

            ' The postcode is the last part. State and country are never added.
            If Not String.IsNullOrEmpty(Me.m_jobToPostCode.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobToPostCode.Trim)
                separator = ", "
            End If

            ' Each part was trimmed and separators only go between parts, so this final Trim
            ' normally finds nothing to remove.
            Return sbAddress.ToString.Trim

        End Get
    End Property

    ''' <summary>
    ''' Pickup counterpart of ToAddress, built from the From fields in the same order and by the
    ''' same rules. Keep the two in step when changing either one.
    ''' </summary>
    <XmlIgnore()> ReadOnly Property FromAddress() As String
        Get

            Dim sbAddress As New StringBuilder()
            Dim separator As String = String.Empty
            ' Blank or all-space From fields are skipped exactly as in ToAddress.
            If Not String.IsNullOrEmpty(Me.m_jobFromClient.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobFromClient.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobFromAddressLine1.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobFromAddressLine1.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobFromAddressLine2.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobFromAddressLine2.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobFromSuburb.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobFromSuburb.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(Me.m_jobFromCity.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobFromCity.Trim)
                separator = ", "
            End If

            ' As in ToAddress, the postcode closes the text, and from state and from country are
            ' not used.
            If Not String.IsNullOrEmpty(Me.m_jobFromPostCode.Trim) Then
                sbAddress.AppendFormat("{0}{1}", separator, Me.m_jobFromPostCode.Trim)
                separator = ", "
            End If

            Return sbAddress.ToString.Trim

        End Get
    End Property

    ''' <summary>
    ''' Serialized under the element name jobDispatchCentreRID. Its starting value is 1, not 0.
    ''' </summary>
    <XmlElement(ElementName:="jobDispatchCentreRID")> _
    Public Property jobDispatchCentreRID() As Integer
        Get
            Return Me.m_jobDispatchCentreRID
        End Get
        Set(ByVal value As Integer)
            ' Any Integer, 0 included, replaces the starting value of 1.
            Me.m_jobDispatchCentreRID = value
        End Set
    End Property
    ''' <summary>
    ''' Not set from the database row, so a loaded record reads False until a caller assigns it.
    ''' </summary>
    <XmlElement(ElementName:="UseClientDispatchCentre")> _
    Public Property UseClientDispatchCentre() As Boolean
        Get
            Return Me.m_UseClientDispatchCentre
        End Get
        Set(ByVal value As Boolean)
            ' Within this class, setting this flag has no effect on jobDispatchCentreRID.
            Me.m_UseClientDispatchCentre = value
        End Set
    End Property

    ''' <summary>
    ''' Builds a record from a typed Jobs row. This constructor does not call New(), so none of
    ''' the DateNowZeroSeconds timestamps are set here. Every timestamp column that is null in
    ''' the row stays Nothing, and IsNewRecord stays False, which marks the record as an
    ''' existing job. Field initializers still run, so dgv exists, strings start as String.Empty
    ''' and the dispatch centre starts at 1.
    ''' </summary>
    Friend Sub New(ByVal dr As DispatcherDS.JobsRow)
        ' Inside this block, each leading dot reads a typed column or its null test on the row
        ' passed in.
        With dr
            ' jobJobRID is read without a null check, unlike every other column. Typed row
            ' accessors throw StrongTypingException when the column holds DBNull, so this line
            ' relies on the row always carrying an id.
            m_jobJobRID = .jobJobRID
            'General
            If Not .IsjobAccActionNull Then m_jobAccAction = .jobAccAction
            ' Each nullable column is tested before it is read because the typed accessors
            ' throw on DBNull. Values go straight into the private fields, not through the
            ' properties. The length checks are therefore not applied and nothing is added to
            ' ValidationErrors. For example, a 60-character client name loaded from the
            ' database is kept as it is.
            If Not .IsjobAccountNumberNull Then m_jobAccountNumber = .jobAccountNumber
            ' The columns are copied in mostly alphabetical order. Each line writes its own field
            ' and reads only the row, so lines can be reordered or added without affecting the
            ' others.
            If Not .IsjobClientRefNull Then m_jobClientRef = .jobClientRef
            If Not .IsjobClientRIDNull Then m_jobClientRID = .jobClientRID
            If Not .IsjobCostNull Then m_jobCost = .jobCost
            If Not .IsjobCurrency1Null Then m_jobCurrency1 = .jobCurrency1
            If Not .IsjobCurrency2Null Then m_jobCurrency2 = .jobCurrency2
            If Not .IsjobCurrency3Null Then m_jobCurrency3 = .jobCurrency3
            If Not .IsjobCurrency4Null Then m_jobCurrency4 = .jobCurrency4
            If Not .IsjobCurrency5Null Then m_jobCurrency5 = .jobCurrency5
            If Not .IsjobCurrency6Null Then m_jobCurrency6 = .jobCurrency6
            If Not .IsjobCustomIDNull Then m_jobCustomID = .jobCustomID
            If Not .IsjobDate1Null Then m_jobDate1 = .jobDate1
            If Not .IsjobDate2Null Then m_jobDate2 = .jobDate2
            If Not .IsjobDate3Null Then m_jobDate3 = .jobDate3
            If Not .IsjobDateTime1Null Then m_jobDateTime1 = .jobDateTime1
            If Not .IsjobDateTime2Null Then m_jobDateTime2 = .jobDateTime2
            If Not .IsjobDateTime3Null Then m_jobDateTime3 = .jobDateTime3
            If Not .IsjobDTDispatchNull Then m_jobDTDispatch = .jobDTDispatch
            If Not .IsjobDTEndTimeNull Then m_jobDTEndTime = .jobDTEndTime
            If Not .IsjobDTJobAcceptedNull Then m_jobDTJobAccepted = .jobDTJobAccepted
            If Not .IsjobDTJobClosedNull Then m_jobDTJobClosed = .jobDTJobClosed
            If Not .IsjobDTJobCompleteNull Then m_jobDTJobComplete = .jobDTJobComplete
            If Not .IsjobDTJobReceivedNull Then m_jobDTJobReceived = .jobDTJobReceived
            If Not .IsjobDTJobStartedNull Then m_jobDTJobStarted = .jobDTJobStarted
            If Not .IsjobDTLatestStatusNull Then m_jobDTLatestStatus = .jobDTLatestStatus
            If Not .IsjobDTNewJobNull Then m_jobDTNewJob = .jobDTNewJob
            If Not .IsjobDTPendingDispatchNull Then m_jobDTPendingDispatch = .jobDTPendingDispatch
            If Not .IsjobDTRequiredNull Then m_jobDTRequired = .jobDTRequired
            If Not .IsjobDTScheduledTimeNull Then m_jobDTScheduledTime = .jobDTScheduledTime
            If Not .IsjobEmailStatusNull Then m_jobEmailStatus = .jobEmailStatus
            If Not .IsjobExportStatusNull Then m_jobExportStatus = .jobExportStatus
            If Not .IsjobFromAddressLine1Null Then m_jobFromAddressLine1 = .jobFromAddressLine1
            If Not .IsjobFromAddressLine2Null Then m_jobFromAddressLine2 = .jobFromAddressLine2
            If Not .IsjobFromCityNull Then m_jobFromCity = .jobFromCity
            If Not .IsjobFromClientNull Then m_jobFromClient = .jobFromClient
            If Not .IsjobFromContactMobNull Then m_jobFromContactMob = .jobFromContactMob
            If Not .IsjobFromContactNameNull Then m_jobFromContactName = .jobFromContactName
            If Not .IsjobFromContactTelNull Then m_jobFromContactTel = .jobFromContactTel
            If Not .IsjobFromSuburbNull Then m_jobFromSuburb = .jobFromSuburb
            If Not .IsjobGroupNull Then m_jobGroup = .jobGroup
            If Not .IsjobInvoiceRefNull Then m_jobInvoiceRef = .jobInvoiceRef
            ' A null job number column leaves 0, the same value that a new or copied record has.
            If Not .IsjobJobNumberNull Then m_jobJobNumber = .jobJobNumber
            If Not .IsjobList1Null Then m_jobList1 = .jobList1
            If Not .IsjobList2Null Then m_jobList2 = .jobList2
            If Not .IsjobList3Null Then m_jobList3 = .jobList3
            If Not .IsjobList4Null Then m_jobList4 = .jobList4
            If Not .IsjobList5Null Then m_jobList5 = .jobList5
            If Not .IsjobList6Null Then m_jobList6 = .jobList6
            If Not .IsjobList7Null Then m_jobList7 = .jobList7
            If Not .IsjobList8Null Then m_jobList8 = .jobList8
            If Not .IsjobList9Null Then m_jobList9 = .jobList9
            If Not .IsjobLogNull Then m_jobLog = .jobLog
            If Not .IsjobMemo1Null Then m_jobMemo1 = .jobMemo1
            If Not .IsjobNotesNull Then m_jobNotes = .jobNotes
            If Not .IsjobNumericLong1Null Then m_jobNumericLong1 = .jobNumericLong1
            If Not .IsjobNumericLong2Null Then m_jobNumericLong2 = .jobNumericLong2
            If Not .IsjobNumericLong3Null Then m_jobNumericLong3 = .jobNumericLong3
            If Not .IsjobNumericLong4Null Then m_jobNumericLong4 = .jobNumericLong4
            If Not .IsjobNumericLong5Null Then m_jobNumericLong5 = .jobNumericLong5
            If Not .IsjobNumericLong6Null Then m_jobNumericLong6 = .jobNumericLong6
            If Not .IsjobNumericLong7Null Then m_jobNumericLong7 = .jobNumericLong7
            If Not .IsjobNumericLong8Null Then m_jobNumericLong8 = .jobNumericLong8
            If Not .IsjobNumericLong9Null Then m_jobNumericLong9 = .jobNumericLong9
            If Not .IsjobNumericSng1Null Then m_jobNumericSng1 = .jobNumericSng1
            If Not .IsjobNumericSng2Null Then m_jobNumericSng2 = .jobNumericSng2
            If Not .IsjobNumericSng3Null Then m_jobNumericSng3 = .jobNumericSng3
            If Not .IsjobNumericSng4Null Then m_jobNumericSng4 = .jobNumericSng4
            If Not .IsjobNumericSng5Null Then m_jobNumericSng5 = .jobNumericSng5
            If Not .IsjobNumericSng6Null Then m_jobNumericSng6 = .jobNumericSng6
            If Not .IsjobNumericSng7Null Then m_jobNumericSng7 = .jobNumericSng7
            If Not .IsjobNumericSng8Null Then m_jobNumericSng8 = .jobNumericSng8
            If Not .IsjobNumericSng9Null Then m_jobNumericSng9 = .jobNumericSng9
            If Not .IsjobPaymentByNull Then m_jobPaymentBy = .jobPaymentBy
            If Not .IsjobPONull Then m_jobPO = .jobPO
            If Not .IsjobProductsNull Then m_jobProducts = .jobProducts
            If Not .IsjobPSNull Then m_jobPS = .jobPS
            If Not .IsjobRepNull Then m_jobRep = .jobRep
            If Not .IsjobResponseTimeNull Then m_jobResponseTime = .jobResponseTime
            If Not .IsjobSiteAddressNull Then m_jobSiteAddress = .jobSiteAddress
            ' A null status column leaves 0, not JobStatus.NewJob, because only SetNewJobDefaults
            ' assigns that member.
            If Not .IsjobSusRIDNull Then m_jobSusRID = .jobSusRID
            If Not .IsjobTenantNameNull Then m_jobTenantName = .jobTenantName
            If Not .IsjobTenantPhoneNull Then m_jobTenantPhone = .jobTenantPhone
            If Not .IsjobText1Null Then m_jobText1 = .jobText1
            If Not .IsjobText2Null Then m_jobText2 = .jobText2
            If Not .IsjobText3Null Then m_jobText3 = .jobText3
            If Not .IsjobText4Null Then m_jobText4 = .jobText4
            If Not .IsjobText5Null Then m_jobText5 = .jobText5
            If Not .IsjobText6Null Then m_jobText6 = .jobText6
            If Not .IsjobText7Null Then m_jobText7 = .jobText7
            If Not .IsjobText8Null Then m_jobText8 = .jobText8
            If Not .IsjobText9Null Then m_jobText9 = .jobText9
            If Not .IsjobToAddressLine1Null Then m_jobToAddressLine1 = .jobToAddressLine1
            If Not .IsjobToAddressLine2Null Then m_jobToAddressLine2 = .jobToAddressLine2
            If Not .IsjobToCityNull Then m_jobToCity = .jobToCity
            ' ToAddress and FromAddress read these fields, so a loaded record's address text shows
            ' the row values as stored, long values included.
            If Not .IsjobToClientNull Then m_jobToClient = .jobToClient
            If Not .IsjobToContactMobNull Then m_jobToContactMob = .jobToContactMob
            If Not .IsjobToContactNameNull Then m_jobToContactName = .jobToContactName
            If Not .IsjobToContactTelNull Then m_jobToContactTel = .jobToContactTel
            If Not .IsjobToSuburbNull Then m_jobToSuburb = .jobToSuburb
            If Not .IsjobTypeNull Then m_jobType = .jobType
            If Not .IsjobVehicleNull Then m_jobVehicle = .jobVehicle
            If Not .IsjobYesNo1Null Then m_jobYesNo1 = .jobYesNo1
            If Not .IsjobYesNo2Null Then m_jobYesNo2 = .jobYesNo2
            If Not .IsjobYesNo3Null Then m_jobYesNo3 = .jobYesNo3
            If Not .IsjobYesNo4Null Then m_jobYesNo4 = .jobYesNo4
            If Not .IsjobYesNo5Null Then m_jobYesNo5 = .jobYesNo5
            If Not .IsjobYesNo6Null Then m_jobYesNo6 = .jobYesNo6
            If Not .IsjobZonRIDNull Then m_jobZonRID = .jobZonRID
            ' A null vehicle order column leaves 0, which matches what SetNewJobDefaults gives a
            ' copy.
            If Not .IsjobVehicleOrderNull Then m_jobVehicleOrder = .jobVehicleOrder
            If Not .IsjobEmailAddressNull Then m_jobEmailAddress = .jobEmailAddress
            If Not .IsjobToPostCodeNull Then m_jobToPostCode = .jobToPostCode
            If Not .IsjobToStateNull Then m_jobToState = .jobToState
            If Not .IsjobToCountryNull Then m_jobToCountry = .jobToCountry
            If Not .IsjobFromPostCodeNull Then m_jobFromPostCode = .jobFromPostCode
            If Not .IsjobFromStateNull Then m_jobFromState = .jobFromState
            If Not .IsjobFromCountryNull Then m_jobFromCountry = .jobFromCountry
            ' Null numeric columns leave 0 and null text columns leave String.Empty. A null
            ' jobDispatchCentreRID leaves the initial 1.
            If Not .IsjobDispatchCentreRIDNull Then m_jobDispatchCentreRID = .jobDispatchCentreRID
        End With
    End Sub
    ''' <summary>
    ''' Lists every public property as "Name : value" lines, starting with an empty line. The
    ''' list includes the computed ToAddress, FromAddress and ValidationErrors. Nothing values
    ''' format as empty text. GetProperties returns properties in no guaranteed order, so the
    ''' line order is not fixed.
    ''' </summary>
    Public Function OutputPropertiesValues() As String
        ' One builder holds the whole listing. It is the text that gets returned, whether the loop
        ' finishes or stops early.
        Dim sb As New Text.StringBuilder

        ' Any exception ends the listing, and the text gathered up to that point is still
        ' returned.
        Try
            sb.AppendLine()
            ' pi is typed Object, so Name and GetValue are late-bound calls. This file
            ' compiles that way only with Option Strict Off.
            For Each pi As Object In Me.GetType.GetProperties()
                ' None of the listed properties takes parameters, so GetValue with no index works
                ' for each of them. AppendFormat writes a Nothing value as empty text, and it
                ' writes a Date or a number in the current culture's format.
                sb.AppendFormat("{0} : {1}", pi.Name, pi.GetValue(Me, Nothing))
                ' Each name and value pair ends with its own line break, so a complete listing
                ' also ends with one.
                sb.AppendLine()
            Next
        Catch

        End Try


        Return sb.ToString
    End Function

End Class

#End Region

#End Region
