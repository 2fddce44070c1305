''' <summary>
''' Pairs one job record with its list of status history entries and a read-only flag. The
''' two-argument constructor passes False to the three-argument one, so a record is writable unless
''' the caller says otherwise, and the parameterless constructor leaves both references Nothing. The
''' list reference is stored as given, so later changes the caller makes to that list show here, and
''' IsReadOnly is only a stored flag that no setter here checks.
''' </summary>
Public Class DispatchGateJobRecordStatusHistory

#Region " Properties "

    Private m_IsReadOnly As Boolean
    Public Property IsReadOnly() As Boolean
        Get
            Return Me.m_IsReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsReadOnly = value
        End Set
    End Property

    Private m_JobRecord As DispatchGateJobRecord
    Public Property JobRecord() As DispatchGateJobRecord
        Get
            Return Me.m_JobRecord
        End Get
        Set(ByVal value As DispatchGateJobRecord)
            Me.m_JobRecord = value
        End Set
    End Property

    Private m_StatusHistory As List(Of DispatchGateStatusHistory)
    Public Property StatusHistory() As List(Of DispatchGateStatusHistory)
        Get
            Return Me.m_StatusHistory
        End Get
        Set(ByVal value As List(Of DispatchGateStatusHistory))
            Me.m_StatusHistory = value
        End Set
    End Property

#End Region

#Region "CONSTRUCTION"

    Public Sub New()
        ' blank
    End Sub

    Public Sub New(ByVal jobDetails As DispatchGateJobRecord, _
                   ByVal jobStatusHistory As List(Of DispatchGateStatusHistory))

        Me.New(jobDetails, jobStatusHistory, False)

    End Sub

    ''' <summary>
    ''' Constructor allowing you to specific if the record is read only (overriding its default value)
    ''' </summary>
    ''' <param name="readOnly">True if the record should be read only, false if it may be modified/updated</param>
    Public Sub New(ByVal jobDetails As DispatchGateJobRecord, _
                  ByVal jobStatusHistory As List(Of DispatchGateStatusHistory), _
                  ByVal [readOnly] As Boolean)

        Me.m_IsReadOnly = [readOnly]
        Me.m_JobRecord = jobDetails
        Me.m_StatusHistory = jobStatusHistory

    End Sub

#End Region

End Class
