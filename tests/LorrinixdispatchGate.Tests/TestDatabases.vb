' Database files made in a new temporary folder from the schema scripts shipped with the library.
Public Class TestDatabases

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "dispatchGate-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        For Each name As String In {"Dispatcher", "AcardaLib"}
            File.WriteAllBytes(Path.Combine(Folder, name & ".db"), Array.Empty(Of Byte)())
            Execute(ConnString(name), File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Database", name & ".sql")))
        Next
    End Sub

    Public Function ConnString(ByVal name As String) As String
        Return "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Path.Combine(Folder, name & ".db")
    End Function

    ''' <summary>Runs SQL on a database, its "?" markers bound to the values in order.</summary>
    Public Shared Sub Execute(ByVal connString As String, ByVal sql As String, ParamArray values() As Object)
        Using connection As New OleDbConnection(connString), command As New OleDbCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New OleDbParameter() With {.Value = value})
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

End Class
