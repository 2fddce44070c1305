Imports System.Text

''' <summary>
''' Gateway settings taken from one options row. The text setters pass through length validation,
''' and failures are gathered for ValidationErrors.
''' </summary>
Friend Class DispatchGateOptions

#Region " Variables "

    ''' <summary>
    ''' One validator per instance collects the results of every ValidateLength call made by the
    ''' setters.
    ''' </summary>
    Private dgv As New DispatchGateValidation
#End Region

#Region " Properties "

    ''' <summary>
    ''' Returns the validator's text, or an empty string when that text is empty.
    ''' </summary>
    Public ReadOnly Property ValidationErrors() As String

        Get

            ' dgv is set at declaration and never reassigned here, so the Nothing test always
            ' passes.
            If Not Me.dgv Is Nothing AndAlso Not String.IsNullOrEmpty(Me.dgv.ToString) Then

                ' Calls ToString a second time rather than reusing the value tested above, so what
                ' is returned is the validator's text at this moment. The property keeps no copy
                ' of its own.
                Return Me.dgv.ToString

            End If

            ' Reached when the validator's text is Nothing or empty, so callers always get a
            ' String back, never Nothing. An empty result means the validator had no text to
            ' report.
            Return String.Empty

        End Get

    End Property

    ''' <summary>
    ''' Filled from the row without a null test in the row constructor. The parameterless
    ''' constructor leaves it at 0, the Integer default.
    ''' </summary>
    Private m_optRID As Integer
    ''' <summary>
    ''' Plain get and set with no checks. Like every public property here, it is also listed by
    ''' OutputPropertiesValues, which finds it through reflection.
    ''' </summary>
    Public Property optRID() As Integer
        Get
            Return Me.m_optRID
        End Get
        Set(ByVal Value As Integer)
            Me.m_optRID = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter has no range check, so 0 or a negative number is stored as given. A null column
    ''' in the row leaves it at 0.
    ''' </summary>
    Private m_optSendJobTimer As Integer
    Public Property optSendJobTimer() As Integer
        Get
            Return Me.m_optSendJobTimer
        End Get
        Set(ByVal Value As Integer)
            Me.m_optSendJobTimer = Value
        End Set
    End Property

    ''' <summary>
    ''' Boolean flags default to False. For this flag and every flag below except optCalcLeadTime, a
    ''' null column in the row constructor therefore reads back as False.
    ''' </summary>
    Private m_optAutoPurgeComLog As Boolean
    Public Property optAutoPurgeComLog() As Boolean
        Get
            Return Me.m_optAutoPurgeComLog
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optAutoPurgeComLog = Value
        End Set
    End Property

    ''' <summary>
    ''' Set only by a caller, or by the row constructor when its column is not null. No other member
    ''' of this class acts on its value.
    ''' </summary>
    Private m_optSendJobPolling As Boolean
    Public Property optSendJobPolling() As Boolean
        Get
            Return Me.m_optSendJobPolling
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optSendJobPolling = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored on its own. Nothing here links it to optShowJRTypes, so either can be True while the
    ''' other is False.
    ''' </summary>
    Private m_optShowJRVehicles As Boolean
    Public Property optShowJRVehicles() As Boolean
        Get
            Return Me.m_optShowJRVehicles
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optShowJRVehicles = Value
        End Set
    End Property

    Private m_optShowJRTypes As Boolean
    Public Property optShowJRTypes() As Boolean
        Get
            Return Me.m_optShowJRTypes
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optShowJRTypes = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. A null column leaves it off, and a stored True turns it on.
    ''' </summary>
    Private m_optJRAutoCost As Boolean
    Public Property optJRAutoCost() As Boolean
        Get
            Return Me.m_optJRAutoCost
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optJRAutoCost = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept apart from optAllowFromFreeText. Both can be True or both False, because nothing in
    ''' this class ties the pair together; the same holds for the To and PaymentBy pairs.
    ''' </summary>
    Private m_optUseFromDDL As Boolean
    Public Property optUseFromDDL() As Boolean
        Get
            Return Me.m_optUseFromDDL
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optUseFromDDL = Value
        End Set
    End Property

    Private m_optUseToDDL As Boolean
    Public Property optUseToDDL() As Boolean
        Get
            Return Me.m_optUseToDDL
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optUseToDDL = Value
        End Set
    End Property

    Private m_optUsePaymentByDDL As Boolean
    Public Property optUsePaymentByDDL() As Boolean
        Get
            Return Me.m_optUsePaymentByDDL
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optUsePaymentByDDL = Value
        End Set
    End Property

    ''' <summary>
    ''' The free-text flags mirror the DDL flags above, but each is set independently. Setting one
    ''' never changes its counterpart.
    ''' </summary>
    Private m_optAllowFromFreeText As Boolean
    Public Property optAllowFromFreeText() As Boolean
        Get
            Return Me.m_optAllowFromFreeText
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optAllowFromFreeText = Value
        End Set
    End Property

    Private m_optAllowToFreeText As Boolean
    Public Property optAllowToFreeText() As Boolean
        Get
            Return Me.m_optAllowToFreeText
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optAllowToFreeText = Value
        End Set
    End Property

    Private m_optAllowPaymentByFreeText As Boolean
    Public Property optAllowPaymentByFreeText() As Boolean
        Get
            Return Me.m_optAllowPaymentByFreeText
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optAllowPaymentByFreeText = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts as String.Empty, so the getter returns an empty string before any setter call or row
    ''' load. After the setter runs, it holds whatever ValidateLength returned, which may differ
    ''' from the Value passed in.
    ''' </summary>
    Private m_optHostAddress As String = String.Empty
    Public Property optHostAddress() As String
        Get
            Return Me.m_optHostAddress
        End Get
        Set(ByVal Value As String)

            ' Stores what ValidateLength returns, not Value itself, with a limit of 50 characters.
            ' The same pattern is used for optPort, optCustomerName, optUserName and optPassword.
            Me.m_optHostAddress = Me.dgv.ValidateLength("optHostAddress", Value, 50)

        End Set
    End Property

    ''' <summary>
    ''' Holds the port as text. The setter's only check is the ValidateLength call with limit 50,
    ''' and nothing in this class parses the text as a number.
    ''' </summary>
    Private m_optPort As String = String.Empty
    Public Property optPort() As String
        Get
            Return Me.m_optPort
        End Get
        Set(ByVal Value As String)

            Me.m_optPort = Me.dgv.ValidateLength("optPort", Value, 50)

        End Set
    End Property

    ''' <summary>
    ''' Defaults to False like the other flags. A null column in the row leaves it off.
    ''' </summary>
    Private m_optAutoStart As Boolean
    Public Property optAutoStart() As Boolean
        Get
            Return Me.m_optAutoStart
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optAutoStart = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False and is set only by a caller or by a non-null column. No member of this
    ''' class branches on it.
    ''' </summary>
    Private m_optVersionGTE120 As Boolean
    Public Property optVersionGTE120() As Boolean
        Get
            Return Me.m_optVersionGTE120
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optVersionGTE120 = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts empty. The row constructor may later replace it with the column's text at whatever
    ''' length the row holds.
    ''' </summary>
    Private m_optCustomerName As String = String.Empty
    Public Property optCustomerName() As String
        Get
            Return Me.m_optCustomerName
        End Get
        Set(ByVal Value As String)

            ' The string literal passed first matches the property name. Renaming the property
            ' without changing the literal leaves the old name in what the validator receives.
            Me.m_optCustomerName = Me.dgv.ValidateLength("optCustomerName", Value, 50)

        End Set
    End Property

    ''' <summary>
    ''' Loaded only when its column is not null. A missing value therefore shows as 0, which a
    ''' caller cannot tell apart from a stored 0.
    ''' </summary>
    Private m_optLastNonJobTranID As Integer
    Public Property optLastNonJobTranID() As Integer
        Get
            Return Me.m_optLastNonJobTranID
        End Get
        Set(ByVal Value As Integer)
            Me.m_optLastNonJobTranID = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, like optProcessMemos below. The two flags are independent of each other.
    ''' </summary>
    Private m_optProcessJobs As Boolean
    Public Property optProcessJobs() As Boolean
        Get
            Return Me.m_optProcessJobs
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optProcessJobs = Value
        End Set
    End Property

    Private m_optProcessMemos As Boolean
    Public Property optProcessMemos() As Boolean
        Get
            Return Me.m_optProcessMemos
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optProcessMemos = Value
        End Set
    End Property

    ''' <summary>
    ''' No range check, so 0 or a negative value is stored as given. A null column leaves 0.
    ''' </summary>
    Private m_optProcessTimerInterval As Integer
    Public Property optProcessTimerInterval() As Integer
        Get
            Return Me.m_optProcessTimerInterval
        End Get
        Set(ByVal Value As Integer)
            Me.m_optProcessTimerInterval = Value
        End Set
    End Property

    ''' <summary>
    ''' optClientDetails, optFullAddress and optClientEmailAddress are Integers, not flags. Their
    ''' setters apply no range, so any Integer value is kept.
    ''' </summary>
    Private m_optClientDetails As Integer
    Public Property optClientDetails() As Integer
        Get
            Return Me.m_optClientDetails
        End Get
        Set(ByVal Value As Integer)
            Me.m_optClientDetails = Value
        End Set
    End Property

    Private m_optFullAddress As Integer
    Public Property optFullAddress() As Integer
        Get
            Return Me.m_optFullAddress
        End Get
        Set(ByVal Value As Integer)
            Me.m_optFullAddress = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts empty and is assigned the same way as the other 50-character text settings.
    ''' </summary>
    Private m_optUserName As String = String.Empty
    Public Property optUserName() As String
        Get
            Return Me.m_optUserName
        End Get
        Set(ByVal Value As String)

            ' The limit passed here is 50, the same as for optHostAddress, optPort,
            ' optCustomerName and optPassword.
            Me.m_optUserName = Me.dgv.ValidateLength("optUserName", Value, 50)

        End Set
    End Property

    ''' <summary>
    ''' Kept as given; OutputPropertiesValues masks this one by its name.
    ''' </summary>
    Private m_optPassword As String = String.Empty
    ''' <summary>
    ''' The getter returns the value in full. Only OutputPropertiesValues hides it, so any other
    ''' code that writes this property out shows the stored text.
    ''' </summary>
    Public Property optPassword() As String
        Get
            Return Me.m_optPassword
        End Get
        Set(ByVal Value As String)

            ' Goes through the same ValidateLength call with limit 50 as the other text settings.
            ' Whatever ValidateLength returns is what the getter later hands back.
            Me.m_optPassword = Me.dgv.ValidateLength("optPassword", Value, 50)

        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. It is independent of optRequiredTimeEscaln below, and both may be on at
    ''' once.
    ''' </summary>
    Private m_optDispatchTimeEscaln As Boolean
    Public Property optDispatchTimeEscaln() As Boolean
        Get
            Return Me.m_optDispatchTimeEscaln
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optDispatchTimeEscaln = Value
        End Set
    End Property

    Private m_optRequiredTimeEscaln As Boolean
    Public Property optRequiredTimeEscaln() As Boolean
        Get
            Return Me.m_optRequiredTimeEscaln
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optRequiredTimeEscaln = Value
        End Set
    End Property


    ''' <summary>
    ''' Defaults to False. A null column leaves the alert setting off.
    ''' </summary>
    Private m_optShowJobsAlert As Boolean
    Public Property optShowJobsAlert() As Boolean
        Get
            Return Me.m_optShowJobsAlert
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optShowJobsAlert = Value
        End Set
    End Property

    ''' <summary>
    ''' The only flag that defaults to True, so a null column leaves lead time calculation on.
    ''' </summary>
    Private m_optCalcLeadTime As Boolean = True
    Public Property optCalcLeadTime() As Boolean
        Get
            Return Me.m_optCalcLeadTime
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optCalcLeadTime = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike optCalcLeadTime just above, this flag defaults to False. A null column therefore
    ''' leaves it False, not True.
    ''' </summary>
    Private m_optCalcResponseTime As Boolean
    Public Property optCalcResponseTime() As Boolean
        Get
            Return Me.m_optCalcResponseTime
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optCalcResponseTime = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored separately from optCalcResponseTime. Setting one leaves the other unchanged.
    ''' </summary>
    Private m_optCalcJobResponseTime As Boolean
    Public Property optCalcJobResponseTime() As Boolean
        Get
            Return Me.m_optCalcJobResponseTime
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optCalcJobResponseTime = Value
        End Set
    End Property

    Private m_optClientsDetailsToNotes As Boolean
    Public Property optClientsDetailsToNotes() As Boolean
        Get
            Return Me.m_optClientsDetailsToNotes
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optClientsDetailsToNotes = Value
        End Set
    End Property

    ''' <summary>
    ''' Short limits the value to -32768 through 32767. If the row's column type is wider, the
    ''' implicit conversion in the row constructor throws OverflowException for anything outside
    ''' that range.
    ''' </summary>
    Private m_optResponseStatus As Short
    Public Property optResponseStatus() As Short
        Get
            Return Me.m_optResponseStatus
        End Get
        Set(ByVal Value As Short)
            Me.m_optResponseStatus = Value
        End Set
    End Property

    ''' <summary>
    ''' The four warning levels are stored independently, and no order among them is enforced. For
    ''' example, optFirstWarning 30 with optSecondWarning 10 is accepted as given.
    ''' </summary>
    Private m_optFirstWarning As Short
    Public Property optFirstWarning() As Short
        Get
            Return Me.m_optFirstWarning
        End Get
        Set(ByVal Value As Short)
            Me.m_optFirstWarning = Value
        End Set
    End Property

    Private m_optSecondWarning As Short
    Public Property optSecondWarning() As Short
        Get
            Return Me.m_optSecondWarning
        End Get
        Set(ByVal Value As Short)
            Me.m_optSecondWarning = Value
        End Set
    End Property

    Private m_optThirdWarning As Short
    Public Property optThirdWarning() As Short
        Get
            Return Me.m_optThirdWarning
        End Get
        Set(ByVal Value As Short)
            Me.m_optThirdWarning = Value
        End Set
    End Property

    Private m_optFinalWarning As Short
    Public Property optFinalWarning() As Short
        Get
            Return Me.m_optFinalWarning
        End Get
        Set(ByVal Value As Short)
            Me.m_optFinalWarning = Value
        End Set
    End Property

    ''' <summary>
    ''' A Short with no range check. A null column leaves 0.
    ''' </summary>
    Private m_optSuburbLeadtime As Short
    Public Property optSuburbLeadtime() As Short
        Get
            Return Me.m_optSuburbLeadtime
        End Get
        Set(ByVal Value As Short)
            Me.m_optSuburbLeadtime = Value
        End Set
    End Property

    ''' <summary>
    ''' A Short like the warning levels, with the same -32768 to 32767 range and no further check.
    ''' </summary>
    Private m_optZoneDetails As Short
    Public Property optZoneDetails() As Short
        Get
            Return Me.m_optZoneDetails
        End Get
        Set(ByVal Value As Short)
            Me.m_optZoneDetails = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. It is set only by a caller or by a non-null column.
    ''' </summary>
    Private m_optAccNumWarning As Boolean
    Public Property optAccNumWarning() As Boolean
        Get
            Return Me.m_optAccNumWarning
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optAccNumWarning = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts empty. Its setter passes a limit of 10 to ValidateLength.
    ''' </summary>
    Private m_optIntlPrefix As String = String.Empty
    Public Property optIntlPrefix() As String
        Get
            Return Me.m_optIntlPrefix
        End Get
        Set(ByVal Value As String)

            ' Limit is 10 here, not the 50 used by the other text settings.
            Me.m_optIntlPrefix = Me.dgv.ValidateLength("optIntlPrefix", Value, 10)

        End Set
    End Property

    ''' <summary>
    ''' Integer with no range check. A null column leaves 0.
    ''' </summary>
    Private m_optJobDuration As Integer
    Public Property optJobDuration() As Integer
        Get
            Return Me.m_optJobDuration
        End Get
        Set(ByVal Value As Integer)
            Me.m_optJobDuration = Value
        End Set
    End Property

    ''' <summary>
    ''' Turning this flag off does not clear the optWarnings settings below. They keep their values
    ''' whatever this flag holds.
    ''' </summary>
    Private m_optUseWarnings As Boolean
    Public Property optUseWarnings() As Boolean
        Get
            Return Me.m_optUseWarnings
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optUseWarnings = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer. Nothing here checks it against the other warnings settings.
    ''' </summary>
    Private m_optWarningsSearchPrecision As Integer
    Public Property optWarningsSearchPrecision() As Integer
        Get
            Return Me.m_optWarningsSearchPrecision
        End Get
        Set(ByVal Value As Integer)
            Me.m_optWarningsSearchPrecision = Value
        End Set
    End Property

    ''' <summary>
    ''' No range check, so 0 or a negative value is stored as given.
    ''' </summary>
    Private m_optWarningsExpiryTime As Integer
    Public Property optWarningsExpiryTime() As Integer
        Get
            Return Me.m_optWarningsExpiryTime
        End Get
        Set(ByVal Value As Integer)
            Me.m_optWarningsExpiryTime = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this Integer does not update WarningsTargetFieldName. The number and the name are
    ''' held separately, and nothing here keeps them in step; the same applies to the Search and
    ''' From pairs.
    ''' </summary>
    Private m_optWarningsTargetField As Integer
    Public Property optWarningsTargetField() As Integer
        Get
            Return Me.m_optWarningsTargetField
        End Get
        Set(ByVal Value As Integer)
            Me.m_optWarningsTargetField = Value
        End Set
    End Property

    Private m_optWarningsSearchField As Integer
    Public Property optWarningsSearchField() As Integer
        Get
            Return Me.m_optWarningsSearchField
        End Get
        Set(ByVal Value As Integer)
            Me.m_optWarningsSearchField = Value
        End Set
    End Property

    Private m_optWarningsFromField As Integer
    Public Property optWarningsFromField() As Integer
        Get
            Return Me.m_optWarningsFromField
        End Get
        Set(ByVal Value As Integer)
            Me.m_optWarningsFromField = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. A null column leaves it off.
    ''' </summary>
    Private m_optProtectClients As Boolean
    Public Property optProtectClients() As Boolean
        Get
            Return Me.m_optProtectClients
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optProtectClients = Value
        End Set
    End Property

    ''' <summary>
    ''' The three field-name properties are not loaded from the options row and skip length
    ''' validation. They stay empty until a caller sets them.
    ''' </summary>
    Private m_WarningsTargetFieldName As String = String.Empty
    Public Property WarningsTargetFieldName() As String
        Get
            Return Me.m_WarningsTargetFieldName
        End Get
        Set(ByVal Value As String)
            Me.m_WarningsTargetFieldName = Value
        End Set
    End Property

    Private m_WarningsFromFieldName As String = String.Empty
    Public Property WarningsFromFieldName() As String
        Get
            Return Me.m_WarningsFromFieldName
        End Get
        Set(ByVal Value As String)
            Me.m_WarningsFromFieldName = Value
        End Set
    End Property

    Private m_WarningsSearchFieldName As String = String.Empty
    Public Property WarningsSearchFieldName() As String
        Get
            Return Me.m_WarningsSearchFieldName
        End Get
        Set(ByVal Value As String)
            Me.m_WarningsSearchFieldName = Value
        End Set
    End Property

    ''' <summary>
    ''' Held as an Integer, like optClientDetails and optFullAddress. The row constructor copies it
    ''' only when its column is not null.
    ''' </summary>
    Private m_optClientEmailAddress As Integer
    Public Property optClientEmailAddress() As Integer
        Get
            Return Me.m_optClientEmailAddress
        End Get
        Set(ByVal Value As Integer)
            Me.m_optClientEmailAddress = Value
        End Set
    End Property

    ''' <summary>
    ''' Not linked to DispatchCentreLockId. Setting this flag leaves that id at whatever value it
    ''' holds, 1 by default.
    ''' </summary>
    Private m_optUseDispatchCentre As Boolean
    Public Property optUseDispatchCentre() As Boolean
        Get
            Return Me.m_optUseDispatchCentre
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optUseDispatchCentre = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so a null column leaves this setting off.
    ''' </summary>
    Private m_optRequireUserLogin As Boolean
    Public Property optRequireUserLogin() As Boolean
        Get
            Return Me.m_optRequireUserLogin
        End Get
        Set(ByVal Value As Boolean)
            Me.m_optRequireUserLogin = Value
        End Set
    End Property

    ''' <summary>
    ''' Fixed at 1 and read-only; nothing in this class changes it.
    ''' </summary>
    Private m_NoneBroadcastLockId As Integer = 1
    Public ReadOnly Property NoneBroadcastLockId() As Integer
        Get
            ' Returns 1 for every instance, since the field is assigned only by its initializer.
            Return Me.m_NoneBroadcastLockId
        End Get
    End Property

    ''' <summary>
    ''' Starts at 1 and is not read from the row; only a caller can change it.
    ''' </summary>
    Private m_DispatchCentreLockId As Integer = 1
    Public Property DispatchCentreLockId() As Integer
        Get
            Return Me.m_DispatchCentreLockId
        End Get
        Set(ByVal Value As Integer)
            ' No range check, so 0 or a negative id is stored as given.
            Me.m_DispatchCentreLockId = Value
        End Set
    End Property

#End Region

#Region " Construction "

    ''' <summary>
    ''' Every member keeps its declared default: optCalcLeadTime True, both lock ids 1, strings
    ''' empty.
    ''' </summary>
    Public Sub New()
        'blank
    End Sub

    ''' <summary>
    ''' Assigns the backing fields directly, so row values skip ValidateLength. A text column longer
    ''' than its limit is kept whole, and ValidationErrors stays empty after loading. A null column
    ''' keeps the field's declared default.
    ''' </summary>
    Public Sub New(ByVal dr As DispatcherDS.OptionsRow)
        ' Field initializers run after this base call and before the With block. These include the
        ' empty strings, optCalcLeadTime True, both lock ids 1 and the validator. The Is...Null
        ' tests below can therefore fall back on those defaults.
        MyBase.New()

        ' public members
        With Me
            ' optRID is read without a null check; the typed row throws if it is DBNull.
            .m_optRID = dr.optRID

            ' Each column is guarded by its Is...Null test because reading a null column through a
            ' typed row property throws. For example, a null optAccNumWarning leaves the field
            ' False.
            If Not dr.IsoptAccNumWarningNull Then .m_optAccNumWarning = dr.optAccNumWarning
            If Not dr.IsoptAllowFromFreeTextNull Then .m_optAllowFromFreeText = dr.optAllowFromFreeText
            If Not dr.IsoptAllowPaymentByFreeTextNull Then .m_optAllowPaymentByFreeText = dr.optAllowPaymentByFreeText
            If Not dr.IsoptAllowToFreeTextNull Then .m_optAllowToFreeText = dr.optAllowToFreeText
            If Not dr.IsoptAutoPurgeComLogNull Then .m_optAutoPurgeComLog = dr.optAutoPurgeComLog
            If Not dr.IsoptAutoStartNull Then .m_optAutoStart = dr.optAutoStart
            If Not dr.IsoptCalcJobResponseTimeNull Then .m_optCalcJobResponseTime = dr.optCalcJobResponseTime
            ' A null column keeps the True set by the field initializer. A stored False turns lead
            ' time calculation off.
            If Not dr.IsoptCalcLeadTimeNull Then .m_optCalcLeadTime = dr.optCalcLeadTime
            If Not dr.IsoptCalcResponseTimeNull Then .m_optCalcResponseTime = dr.optCalcResponseTime
            If Not dr.IsoptClientDetailsNull Then .m_optClientDetails = dr.optClientDetails
            If Not dr.IsoptClientsDetailsToNotesNull Then .m_optClientsDetailsToNotes = dr.optClientsDetailsToNotes
            ' Assigned to the field rather than the property, so the dgv validator is never
            ' consulted for this value. The getter returns the column text as read.
            If Not dr.IsoptCustomerNameNull Then .m_optCustomerName = dr.optCustomerName
            If Not dr.IsoptDispatchTimeEscalnNull Then .m_optDispatchTimeEscaln = dr.optDispatchTimeEscaln
            If Not dr.IsoptFinalWarningNull Then .m_optFinalWarning = dr.optFinalWarning
            If Not dr.IsoptFirstWarningNull Then .m_optFirstWarning = dr.optFirstWarning
            If Not dr.IsoptFullAddressNull Then .m_optFullAddress = dr.optFullAddress
            If Not dr.IsoptHostAddressNull Then .m_optHostAddress = dr.optHostAddress
            If Not dr.IsoptIntlPrefixNull Then .m_optIntlPrefix = dr.optIntlPrefix
            If Not dr.IsoptJobDurationNull Then .m_optJobDuration = dr.optJobDuration
            If Not dr.IsoptJRAutoCostNull Then .m_optJRAutoCost = dr.optJRAutoCost
            If Not dr.IsoptLastNonJobTranIDNull Then .m_optLastNonJobTranID = dr.optLastNonJobTranID
            ' Copied exactly as stored in the row. Nothing in this class transforms or masks the
            ' field itself.
            If Not dr.IsoptPasswordNull Then .m_optPassword = dr.optPassword
            If Not dr.IsoptPortNull Then .m_optPort = dr.optPort
            If Not dr.IsoptProcessJobsNull Then .m_optProcessJobs = dr.optProcessJobs
            If Not dr.IsoptProcessMemosNull Then .m_optProcessMemos = dr.optProcessMemos
            If Not dr.IsoptProcessTimerIntervalNull Then .m_optProcessTimerInterval = dr.optProcessTimerInterval
            If Not dr.IsoptProtectClientsNull Then .m_optProtectClients = dr.optProtectClients
            If Not dr.IsoptRequiredTimeEscalnNull Then .m_optRequiredTimeEscaln = dr.optRequiredTimeEscaln
            ' A Short target. If the row's value is out of Short range, the conversion throws and
            ' construction fails at this line.
            If Not dr.IsoptResponseStatusNull Then .m_optResponseStatus = dr.optResponseStatus
            If Not dr.IsoptSecondWarningNull Then .m_optSecondWarning = dr.optSecondWarning
            If Not dr.IsoptSendJobPollingNull Then .m_optSendJobPolling = dr.optSendJobPolling
            ' Stored with no range check. A null column keeps 0.
            If Not dr.IsoptSendJobTimerNull Then .m_optSendJobTimer = dr.optSendJobTimer
            If Not dr.IsoptShowJobsAlertNull Then .m_optShowJobsAlert = dr.optShowJobsAlert
            If Not dr.IsoptShowJRTypesNull Then .m_optShowJRTypes = dr.optShowJRTypes
            If Not dr.IsoptShowJRVehiclesNull Then .m_optShowJRVehicles = dr.optShowJRVehicles
            If Not dr.IsoptSuburbLeadtimeNull Then .m_optSuburbLeadtime = dr.optSuburbLeadtime
            If Not dr.IsoptThirdWarningNull Then .m_optThirdWarning = dr.optThirdWarning
            If Not dr.IsoptUseFromDDLNull Then .m_optUseFromDDL = dr.optUseFromDDL
            If Not dr.IsoptUsePaymentByDDLNull Then .m_optUsePaymentByDDL = dr.optUsePaymentByDDL
            If Not dr.IsoptUserNameNull Then .m_optUserName = dr.optUserName
            If Not dr.IsoptUseToDDLNull Then .m_optUseToDDL = dr.optUseToDDL
            If Not dr.IsoptUseWarningsNull Then .m_optUseWarnings = dr.optUseWarnings
            If Not dr.IsoptVersionGTE120Null Then .m_optVersionGTE120 = dr.optVersionGTE120
            If Not dr.IsoptWarningsExpiryTimeNull Then .m_optWarningsExpiryTime = dr.optWarningsExpiryTime
            If Not dr.IsoptWarningsFromFieldNull Then .m_optWarningsFromField = dr.optWarningsFromField
            If Not dr.IsoptWarningsSearchFieldNull Then .m_optWarningsSearchField = dr.optWarningsSearchField
            If Not dr.IsoptWarningsSearchPrecisionNull Then .m_optWarningsSearchPrecision = dr.optWarningsSearchPrecision
            If Not dr.IsoptWarningsTargetFieldNull Then .m_optWarningsTargetField = dr.optWarningsTargetField
            If Not dr.IsoptZoneDetailsNull Then .m_optZoneDetails = dr.optZoneDetails
            ' The assignments are independent of each other, so their order carries no meaning.
            ' These last three columns behave the same as the ones above.
            If Not dr.IsoptClientEmailAddressNull Then .m_optClientEmailAddress = dr.optClientEmailAddress
            If Not dr.IsoptUseDispatchCentreNull Then .m_optUseDispatchCentre = dr.optUseDispatchCentre
            If Not dr.IsoptRequireUserLoginNull Then .m_optRequireUserLogin = dr.optRequireUserLogin

        End With

    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Outputs the property name and current value.
    ''' </summary>
    ''' <returns>String</returns>
    ''' <remarks>Can be used when displaying log messages.</remarks>
    Public Function OutputPropertiesValues() As String

        ' Lists every public property found by reflection, including ValidationErrors and the lock
        ' ids. GetProperties does not guarantee any order, so the line order may vary.
        Dim s As New StringBuilder

        ' Any exception ends the listing quietly, and the text built so far is returned.
        Try

            ' New line
            s.AppendLine()

            ' Declared as Object, so Name and GetValue are late-bound. This compiles only with
            ' Option Strict Off.
            Dim info As Object

            ' Loop through all the properties in this object
            For Each info In Me.GetType().GetProperties()

                ' Append the property and its value
                If info.Name = "optPassword" Then
                    ' Matched by exact name. Renaming optPassword, or adding another secret
                    ' setting, would print that value in full.
                    s.AppendFormat("{0} : {1}", info.Name, "********")
                Else
                    ' GetValue with Nothing works only for properties without index parameters. An
                    ' indexed property would throw here and cut the list short through the Catch.
                    s.AppendFormat("{0} : {1}", info.Name, info.GetValue(Me, Nothing))
                End If

                ' New line
                s.AppendLine()

            Next

        Catch e As Exception
        End Try

        ' Return the list of properties and their values 
        Return s.ToString

    End Function

#End Region


End Class
