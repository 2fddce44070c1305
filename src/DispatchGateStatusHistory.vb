''' <summary>
''' Holds one status history entry, either loaded from a DispatcherDS.StatusHistoryRow or built
''' empty and filled through its properties. The Friend constructor always copies sthRID, but copies
''' each other column only when the row's Is...Null test is false. A null column therefore leaves
''' the default: 0 for the integer keys, no value for sthDTStatus, and String.Empty for sthReason.
''' For example, a row with null date and reason yields sthDTStatus.HasValue False and sthReason "",
''' so callers need no null check on the reason.
''' </summary>
Public Class DispatchGateStatusHistory

#Region " Properties "

    Private m_sthRID As Integer
    Public Property sthRID() As Integer
        Get
            Return Me.m_sthRID
        End Get
        Set(ByVal Value As Integer)
            Me.m_sthRID = Value
        End Set
    End Property

    Private m_sthJobRID As Integer
    Public Property sthJobRID() As Integer
        Get
            Return Me.m_sthJobRID
        End Get
        Set(ByVal Value As Integer)
            Me.m_sthJobRID = Value
        End Set
    End Property

    Private m_sthSusRID As Integer
    Public Property sthSusRID() As Integer
        Get
            Return Me.m_sthSusRID
        End Get
        Set(ByVal Value As Integer)
            Me.m_sthSusRID = Value
        End Set
    End Property

    Private m_sthDTStatus As DateTime?
    Public Property sthDTStatus() As DateTime?
        Get
            Return Me.m_sthDTStatus
        End Get
        Set(ByVal Value As DateTime?)
            Me.m_sthDTStatus = Value
        End Set
    End Property

    Private m_sthReason As String = String.Empty
    Public Property sthReason() As String
        Get
            Return Me.m_sthReason
        End Get
        Set(ByVal Value As String)
            Me.m_sthReason = Value
        End Set
    End Property

#End Region

#Region " Construction "

    Friend Sub New(ByVal dr As DispatcherDS.StatusHistoryRow)

        Me.m_sthRID = dr.sthRID
        If Not dr.IssthJobRIDNull Then
            Me.m_sthJobRID = dr.sthJobRID
        End If

        If Not dr.IssthSusRIDNull Then
            Me.m_sthSusRID = dr.sthSusRID
        End If

        If Not dr.IssthDTStatusNull Then
            Me.m_sthDTStatus = dr.sthDTStatus
        End If

        If Not dr.IssthReasonNull Then
            Me.m_sthReason = dr.sthReason
        End If

    End Sub

    Public Sub New()

        'blank

    End Sub

#End Region

End Class
