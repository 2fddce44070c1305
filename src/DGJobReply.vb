''' <summary>
''' Immutable result of a job operation, pairing a DGJobResult code with a description text; the
''' private parameterless constructor means callers must always supply both values.
''' </summary>
Public Class DGJobReply

    Public ReadOnly Property Result As DGJobResult
        Get
            Return m_Result
        End Get
    End Property
    Private m_Result As DGJobResult

    Public ReadOnly Property Description As String
        Get
            Return m_Description
        End Get
    End Property
    Private m_Description As String = String.Empty

    Public Sub New(ByVal result As DGJobResult, ByVal description As String)
        m_Result = result
        m_Description = description
    End Sub

    Private Sub New()
        'Private constructor
    End Sub
End Class
