' Exposes a job gateway that first checks a caller token, then stores connection strings and a
' user name on a shared data manager and forwards job creation, update, lookup and account checks
' to it. The constructor hashes the token and compares it with a fixed digest, validates both
' connection strings, and logs them with passwords hidden. Each operation clears the shared log,
' refuses to run unless the constructor's check passed, and delegates. The overloads taking a user
' name set it on the shared manager first, so that value persists for later calls.
Imports System.Data.SqlClient

Public Class DispatchGateJob

    ''' <summary>
    ''' Set to True only by the public constructor after the token digest matches; every operation
    ''' reads it before touching data.
    ''' </summary>
    Private isSecuritySet As Boolean

    ''' <summary>
    ''' Base64 text of the SHA-1 digest that GenerateHashDigest must produce from the caller's
    ''' token; the token itself is not kept.
    ''' </summary>
    Private Const HASHED_TOKEN As String = "Wt3GA9ICNA2q3YGctbzbcTdoRyQ="

    'write hashdigest function
    Private Shared Function GenerateHashDigest(ByVal value As String) As String
        Dim classUnicode As New System.Text.UnicodeEncoding
        Dim classHash As New System.Security.Cryptography.SHA1CryptoServiceProvider
        Dim arrHash() As Byte

        ' Hashes the UTF-16 little-endian bytes of the string, so the same text encoded as UTF-8
        ' would give a different digest and fail the comparison.
        arrHash = classHash.ComputeHash(classUnicode.GetBytes(value))

        ' Base64 of the 20-byte SHA-1 output is 28 characters, the same length as HASHED_TOKEN, so
        ' a plain string equality check is enough.
        Dim hash As String = Convert.ToBase64String(arrHash)

        Return hash
    End Function

    'hide passwords before a connection string is logged
    Private Shared Function MaskPassword(ByVal connString As String) As String
        Try
            ' Parses the string into key/value pairs; a malformed string raises ArgumentException,
            ' and then an empty string is logged instead of the raw text.
            Dim builder As New System.Data.OleDb.OleDbConnectionStringBuilder(connString)
            ' Key lookup in the builder ignores case, so keys written as "PWD" or "password" are
            ' replaced as well.
            For Each key As String In New String() {"Password", "Pwd", "Jet OLEDB:Database Password"}
                If builder.ContainsKey(key) Then builder(key) = "*****"
            Next
            Return builder.ConnectionString
        Catch ex As ArgumentException
            Return String.Empty
        End Try
    End Function

    'Private constructor
    Private Sub New()

    End Sub

    ''' <summary>
    ''' Throws DispatchGateJobException with SecurityFailed when the token digest differs, and with
    ''' OleDbConnectionFailed when either connection string is null or empty or the connection check
    ''' reports an error; on success the strings and user name live on the shared data manager for
    ''' all later calls.
    ''' </summary>
    Public Sub New(ByVal securityToken As String, _
                   ByVal userName As String, _
                   ByVal dispatcherOleDbConnString As String, _
                   ByVal acardalibOleDbConnString As String)

        'first check if security has been initalized
        If GenerateHashDigest(securityToken).Equals(HASHED_TOKEN) Then
            'initalized
            isSecuritySet = True
        Else
            'throw exception
            Throw _
                New dispatchGate.DispatchGateJobException(DGJErrorCode.SecurityFailed, _
                                                          "Security failed initializing the dispatchGate Job DLL")
        End If

        DispatchGateJobLogging.LogMessage("", DispatchGateJobLogging.LogSeverity.DottedLine)
        DispatchGateJobLogging.LogMessage("Initializing dispatchGate Job DLL version {0} ({1})", _
                                          DispatchGateJobLogging.LogSeverity.Useful, _
                                          My.Application.Info.Version.ToString, _
                                          System.Reflection.MethodBase.GetCurrentMethod.Name)

        ' Both connection strings must be non-empty; the user name is stored as given without any
        ' check.
        If Not String.IsNullOrEmpty(dispatcherOleDbConnString) AndAlso _
            Not String.IsNullOrEmpty(acardalibOleDbConnString) Then
            'Store passed Oledb connection strings
            DispatchGateJobDataManager.Instance.UserName = userName
            DispatchGateJobDataManager.Instance.AcardaLibConnString = acardalibOleDbConnString
            DispatchGateJobDataManager.Instance.DispatcherConnString = dispatcherOleDbConnString

            ' CheckDatabaseConnections reports failure by returning the exception instead of
            ' throwing, so it is wrapped here with its message and kept as the inner exception.
            Dim exception As Exception = _
                DispatchGateJobDataManager.Instance.CheckDatabaseConnections

            If exception Is Nothing Then
                ' Connection strings reach the log only after passing through MaskPassword.
                DispatchGateJobLogging.LogMessage("Dispatcher database connection {0} ({1})", _
                                              DispatchGateJobLogging.LogSeverity.Useful, _
                                              MaskPassword(DispatchGateJobDataManager.Instance.DispatcherConnString), _
                                              System.Reflection.MethodBase.GetCurrentMethod.Name)

                DispatchGateJobLogging.LogMessage("ZenveraLib database connection {0} ({1})", _
                                          DispatchGateJobLogging.LogSeverity.Useful, _
                                          MaskPassword(DispatchGateJobDataManager.Instance.AcardaLibConnString), _
                                          System.Reflection.MethodBase.GetCurrentMethod.Name)
            Else
                'throw exception
                Throw New dispatchGate. _
                    DispatchGateJobException(DGJErrorCode.OleDbConnectionFailed, exception.Message, exception)
            End If

        Else
            'cannot store passed OleDB connection
            'throw exception
            Throw New dispatchGate. _
                DispatchGateJobException(DGJErrorCode.OleDbConnectionFailed, "Database connection strings are null or empty")
        End If
    End Sub

    Public Function CreateNewJob(ByVal jobDetail As DispatchGateJobRecord, _
                                 ByVal userName As String) As DGJobReply

        ' The user name is stored on the shared data manager, not on this instance, so it stays in
        ' effect for later calls that omit it.
        DispatchGateJobDataManager.Instance.UserName = userName

        Return CreateNewJob(jobDetail)
    End Function

    Public Function CreateNewJob(ByVal jobDetail As DispatchGateJobRecord) As DGJobReply
        Dim result As DGJobReply

        ' Clearing first means the Log property afterwards shows only this call's messages.
        DispatchGateJobLogging.ClearLog()

        'first check if security has been initalized
        If Not isSecuritySet Then
            'throw exception
            Throw New dispatchGate. _
                DispatchGateJobException(DGJErrorCode.SecurityFailed, "Security has not been set")
        End If

        ' A Nothing record yields a NoJobDetail reply rather than an exception; otherwise the data
        ' manager builds the reply.
        If jobDetail Is Nothing Then
            Return New DGJobReply(DGJobResult.NoJobDetail, "No job details were passed to create new job")
        Else
            result = DispatchGateJobDataManager.Instance.AddNewJob(jobDetail)
        End If

        Return result
    End Function

    Public Function CreateNewJob(ByVal jobXml As String, _
                                 ByVal userName As String) As DGJobReply

        DispatchGateJobDataManager.Instance.UserName = userName

        Return CreateNewJob(jobXml)
    End Function

    Public Function CreateNewJob(ByVal jobXml As String) As DGJobReply
        Dim result As DGJobReply
        Dim jobDetail As DispatchGateJobRecord

        Try
            DispatchGateJobLogging.ClearLog()
            ' Placeholders are numbered out of order: {0} takes the method name and {1} the XML,
            ' matching the argument order.
            DispatchGateJobLogging.LogMessage("Job xml [{1}] ({0})", _
                                          DispatchGateJobLogging.LogSeverity.Verbose, _
                                          System.Reflection.MethodBase.GetCurrentMethod.Name, _
                                          jobXml)
            Dim textReader As New System.IO.StringReader(jobXml)
            Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(DispatchGateJobRecord))
            Dim settings As New System.Xml.XmlReaderSettings
            ' DTDs are refused and no resolver is set, so the reader does not fetch external
            ' entities or documents while parsing.
            settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            ' XmlSerializer wraps malformed or mismatched XML in InvalidOperationException, which
            ' becomes an InvalidXmlFormat reply below.
            jobDetail = serializer.Deserialize(System.Xml.XmlReader.Create(textReader, settings))
            ' Any exception from here on, including the security exception of the record overload,
            ' is caught below and returned as a reply instead of propagating; a Nothing jobXml
            ' also ends up as a Failed reply via the StringReader.
            result = CreateNewJob(jobDetail)
        Catch ex As System.InvalidOperationException
            result = New DGJobReply(DGJobResult.InvalidXmlFormat, ex.Message)
        Catch ex As Exception
            result = New DGJobReply(DGJobResult.Failed, ex.Message)
        End Try

        Return result
    End Function

    Public Function UpdateJob(ByVal jobDetail As DispatchGateJobRecord, _
                               ByVal userName As String) As DGJobReply

        DispatchGateJobDataManager.Instance.UserName = userName

        Return Me.UpdateJob(jobDetail)
    End Function

    Public Function UpdateJob(ByVal jobDetail As DispatchGateJobRecord) As DGJobReply

        DispatchGateJobLogging.ClearLog()

        'first check if security has been initalized
        If Not isSecuritySet Then
            'throw exception
            Throw New dispatchGate. _
                DispatchGateJobException(DGJErrorCode.SecurityFailed, "Security has not been set")
        End If

        Return DispatchGateJobDataManager.Instance.UpdateJobDetail(jobDetail)
    End Function

    Public Function GetJob(ByVal jobNumber As Integer, _
                           ByVal userName As String) As DispatchGateJobRecord

        DispatchGateJobDataManager.Instance.UserName = userName

        Return Me.GetJob(jobNumber)
    End Function

    Public Function GetJob(ByVal jobNumber As Integer) As DispatchGateJobRecord

        DispatchGateJobLogging.ClearLog()

        'first check if security has been initalized
        If Not isSecuritySet Then
            'throw exception
            Throw New dispatchGate. _
                DispatchGateJobException(DGJErrorCode.SecurityFailed, "Security has not been set")
        End If

        ' Returns whatever the data manager returns for the number; GetJobInclStatusHistory treats
        ' Nothing as no job found.
        Return DispatchGateJobDataManager.Instance.GetJobDetail(jobNumber)
    End Function
    Public Function GetJobInclStatusHistory(ByVal jobNumber As Integer, _
                           ByVal userName As String) As DispatchGateJobRecordStatusHistory

        DispatchGateJobDataManager.Instance.UserName = userName

        Return Me.GetJobInclStatusHistory(jobNumber)
    End Function
    Public Function GetJobInclStatusHistory(ByVal jobNumber As Integer) As DispatchGateJobRecordStatusHistory
        ' The wrapper is returned even when no job matches, so callers check JobRecord for
        ' Nothing.
        Dim record As DispatchGateJobRecordStatusHistory = New DispatchGateJobRecordStatusHistory

        DispatchGateJobLogging.ClearLog()

        'first check if security has been initalized
        If Not isSecuritySet Then
            'throw exception
            Throw New dispatchGate. _
                DispatchGateJobException(DGJErrorCode.SecurityFailed, "Security has not been set")
        End If

        record.JobRecord = DispatchGateJobDataManager.Instance.GetJobDetail(jobNumber)
        If Not record.JobRecord Is Nothing Then
            ' History is looked up by the record's jobJobRID, not by the job number passed in, so
            ' it can only be fetched once the job record is found.
            record.StatusHistory = DispatchGateJobDataManager.Instance.GetJobStatusHistory(record.JobRecord.jobJobRID)
        End If

        Return record
    End Function


    ''' <summary>
    ''' Text gathered in the shared log since the last operation cleared it.
    ''' </summary>
    Public ReadOnly Property Log As String
        Get
            Return DispatchGateJobLogging.Log.ToString
        End Get
    End Property

    Public Function IsAccountValid(ByVal accountNumber As Object) As Boolean

        DispatchGateJobLogging.ClearLog()

        'first check if security has been initalized
        If Not isSecuritySet Then
            'throw exception
            Throw New dispatchGate. _
                DispatchGateJobException(DGJErrorCode.SecurityFailed, "Security has not been set")
        End If

        ' The account number is passed on unchanged as Object; which types it accepts is decided
        ' by the data manager.
        Return DispatchGateJobDataManager.Instance.IsAccountNumberValid(accountNumber)
    End Function
End Class
