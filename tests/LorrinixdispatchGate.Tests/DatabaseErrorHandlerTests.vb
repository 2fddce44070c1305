' The retry rules that every database job rests on.
Public Class DatabaseErrorHandlerTests

    <Fact>
    Public Sub HandledException_RetriesLocksAndConcurrencyThenGivesUp()
        Dim databases As New TestDatabases
        Dim locked As OleDbException
        ' Both connections open the same Dispatcher file, so the holder's exclusive lock makes the
        ' writer's update fail, and the one-second timeout keeps that wait short.
        Using holder As New OleDbConnection(databases.ConnString("Dispatcher")),
              writer As New OleDbConnection(databases.ConnString("Dispatcher")),
              hold As New OleDbCommand("BEGIN EXCLUSIVE", holder),
              write As New OleDbCommand("UPDATE [Lock] SET locLastJobNumber = ?", writer) With {.CommandTimeout = 1}
            write.Parameters.Add(New OleDbParameter() With {.Value = 5})
            holder.Open()
            writer.Open()
            hold.ExecuteNonQuery()
            locked = Assert.Throws(Of OleDbException)(Sub() write.ExecuteNonQuery())
            ' Rolling back releases the lock before the connections are disposed.
            hold.CommandText = "ROLLBACK"
            hold.ExecuteNonQuery()
        End Using
        Assert.Equal("3218", locked.Errors(0).SQLState)
        ' The same lock error is retried at attempt 1 but given up at attempt 6.
        Assert.True(modDatabaseErrorHandler.HandledException(locked, "test", 1))
        Assert.False(modDatabaseErrorHandler.HandledException(locked, "test", 6))

        Dim concurrency As New Data.DBConcurrencyException("changed by another user")
        ' A concurrency exception follows the same rule as the lock error.
        Assert.True(modDatabaseErrorHandler.HandledException(concurrency, "test", 1))
        Assert.False(modDatabaseErrorHandler.HandledException(concurrency, "test", 6))

        Dim syntax As OleDbException = Assert.Throws(Of OleDbException)(
            Sub() TestDatabases.Execute(databases.ConnString("Dispatcher"), "UPDATE NoSuchTable SET x = 1"))
        ' An error that is not a lock, such as a missing table, is not retried even on the first
        ' attempt, and neither is any other exception type or Nothing.
        Assert.False(modDatabaseErrorHandler.HandledException(syntax, "test", 1))
        Assert.False(modDatabaseErrorHandler.HandledException(New InvalidOperationException(), "test", 1))
        Assert.False(modDatabaseErrorHandler.HandledException(Nothing, "test", 1))
    End Sub

End Class
