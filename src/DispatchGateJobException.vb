Imports System.Runtime.Serialization

''' <summary>
''' Exception class for errors which occur within the Gateway
''' </summary>
<Serializable()> _
Public NotInheritable Class DispatchGateJobException

    Inherits Exception

#Region " Properties "

    ''' <summary>
    ''' Gets the error code for the exception
    ''' </summary>
    Private m_ErrorCode As DGJErrorCode
    ''' <summary>
    ''' GetObjectData writes ErrorCode and the serialization constructor reads it back.
    ''' </summary>
    Public ReadOnly Property ErrorCode() As DGJErrorCode
        Get
            Return m_ErrorCode
        End Get
    End Property

#End Region

#Region " Construction "

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Chains to the parameterless constructor, so Message is the framework's default exception
    ''' text.
    ''' </summary>
    Public Sub New(ByVal ec As DGJErrorCode)
        Me.New()
        m_ErrorCode = ec
    End Sub

    Public Sub New(ByVal ec As DGJErrorCode, ByVal message As String)
        MyBase.New(message)
        m_ErrorCode = ec
    End Sub

    Public Sub New(ByVal ec As DGJErrorCode, ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
        m_ErrorCode = ec
    End Sub


    ''' <summary>
    ''' This and the next constructor leave ErrorCode at the enum's default value.
    ''' </summary>
    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(ByVal message As String, ByVal innerException As Exception)
        MyBase.New(message, innerException)
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It can be private because the class is NotInheritable.
    ''' </summary>
    Private Sub New(ByVal info As SerializationInfo, _
                    ByVal context As StreamingContext)
        MyBase.New(info, context)
        m_ErrorCode = CType(info.GetInt32("ErrorCode"), DGJErrorCode)
    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' Serializes the state object
    ''' </summary>
    ''' <param name="info">The output serialization info object</param>
    ''' <param name="context">The context of serialization</param>
    <System.Security.Permissions.SecurityPermission( _
    System.Security.Permissions.SecurityAction.LinkDemand, _
    Flags:=System.Security.Permissions.SecurityPermissionFlag.SerializationFormatter)> _
    Public Overrides Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                                       ByVal context As System.Runtime.Serialization.StreamingContext)

        ' The base call stores message, inner exception and stack trace. Any field added to
        ' this class must be written here and read back in the private constructor.
        MyBase.GetObjectData(info, context)

        info.AddValue("ErrorCode", CInt(m_ErrorCode))

    End Sub

#End Region

End Class
