' Stand-in for the OleDb/Access provider's exception: a SQLite failure, with SQLite's result code
' as NativeError and SQLState, except a busy or locked database, which reports Jet's lock error
' "3218" as SQLState, as the Access provider does.

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbException
        Inherits DbException

        Private Const SQLITE_BUSY As Integer = 5
        Private Const SQLITE_LOCKED As Integer = 6
        Private Const JET_LOCKED As String = "3218"

        Private ReadOnly m_Errors As New List(Of OleDbError)

        Friend Sub New(ByVal ex As SqliteException)
            MyBase.New(ex.Message, ex)
            Dim state As String = ex.SqliteErrorCode.ToString(Globalization.CultureInfo.InvariantCulture)
            If ex.SqliteErrorCode = SQLITE_BUSY OrElse ex.SqliteErrorCode = SQLITE_LOCKED Then state = JET_LOCKED
            m_Errors.Add(New OleDbError(ex.SqliteErrorCode, state, ex.Message))
        End Sub

        Public ReadOnly Property Errors As IReadOnlyList(Of OleDbError)
            Get
                Return m_Errors
            End Get
        End Property

    End Class

    Public NotInheritable Class OleDbError

        Friend Sub New(ByVal nativeError As Integer, ByVal sqlState As String, ByVal message As String)
            Me.NativeError = nativeError
            Me.SQLState = sqlState
            Me.Message = message
        End Sub

        Public ReadOnly Property NativeError As Integer
        Public ReadOnly Property SQLState As String
        Public ReadOnly Property Message As String

    End Class

End Namespace
