' Stand-in for the OleDb/Access provider's connection (the real one can't be had here): the file
' that "Data Source" names is opened as a SQLite database through Microsoft.Data.Sqlite. Provider
' and the other keys are accepted and not used. A file that does not exist fails to open and is
' not created, as an Access database does.

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private m_ConnectionString As String = String.Empty

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return m_ConnectionString
            End Get
            Set(ByVal value As String)
                m_ConnectionString = If(value, String.Empty)
                Dim builder As New OleDbConnectionStringBuilder(m_ConnectionString)
                Dim source As Object = Nothing
                builder.TryGetValue("Data Source", source)
                Inner.ConnectionString = New SqliteConnectionStringBuilder With {
                    .DataSource = CStr(If(source, String.Empty)), .Mode = SqliteOpenMode.ReadWrite}.ToString()
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Try
                Inner.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ''' <summary>Reads and writes the keys of an OleDb connection string.</summary>
    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

    End Class

End Namespace
