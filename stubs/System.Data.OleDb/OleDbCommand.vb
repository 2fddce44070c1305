' Stand-in for the OleDb/Access provider's command and data adapter: the command runs on the
' connection's SQLite database, each "?" marker outside quoted text bound to the parameters in
' order. The adapter is the framework's own DbDataAdapter, so Fill and Update are its code.

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly m_Parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = String.Empty
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbConnection As DbConnection
        ''' <summary>
        ''' The Transaction set on this command is stored but never passed to the SQLite command.
        ''' The OleDb provider runs the command inside it.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return CType(DbConnection, OleDbConnection)
            End Get
            Set(ByVal value As OleDbConnection)
                DbConnection = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Return ToSqlite().ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Return ToSqlite().ExecuteScalar()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                Return ToSqlite().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        ''' <summary>
        ''' Cancel does nothing in this stub. The OleDb provider's command asks the provider to stop
        ''' a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' The SQLite command for this one: "?" outside '...', "..." and [...] becomes @p0, @p1, ...
        ''' bound to the parameters in order.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            Dim sql As New StringBuilder()
            Dim closing As Char = Nothing
            Dim index As Integer
            For Each c As Char In CommandText
                If closing <> Nothing Then
                    If c = closing Then closing = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    closing = c
                ElseIf c = "["c Then
                    closing = "]"c
                ElseIf c = "?"c Then
                    sql.Append("@p").Append(index)
                    index += 1
                    Continue For
                End If
                sql.Append(c)
            Next
            Dim command As SqliteCommand = Connection.Inner.CreateCommand()
            command.CommandText = sql.ToString()
            command.CommandTimeout = CommandTimeout
            For i As Integer = 0 To index - 1
                command.Parameters.AddWithValue("@p" & i, If(m_Parameters(i).Value, DBNull.Value))
            Next
            Return command
        End Function

    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
