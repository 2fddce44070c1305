''' <summary>
''' The part every table adapter shares: the connection the caller sets, and the commands run on
''' it. A command opens a closed connection and closes it again, as the designer's adapters do.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>
Friend MustInherit Class OleDbTableAdapter
    Inherits Global.System.ComponentModel.Component

    Friend Property Connection As OleDb.OleDbConnection

    ''' <summary>A command on the connection, its "?" markers bound to the values in order.</summary>
    Private Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDb.OleDbCommand
        Dim command As New OleDb.OleDbCommand(sql, Me.Connection)
        For Each value As Object In values
            command.Parameters.Add(New OleDb.OleDbParameter() With {.Value = value})
        Next
        Return command
    End Function

    ''' <summary>Clears the table and fills it with the rows that sql selects.</summary>
    Protected Function Fill(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using adapter As New OleDb.OleDbDataAdapter() With {.SelectCommand = NewCommand(sql, values)}
            dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Using
    End Function

    ''' <summary>Runs sql and returns the rows it affected.</summary>
    Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return Run(sql, values, Function(command) command.ExecuteNonQuery())
    End Function

    ''' <summary>Runs sql and returns the first column of its first row, or Nothing without one.</summary>
    Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim value As Object = Run(sql, values, Function(command) command.ExecuteScalar())
        Return If(TypeOf value Is DBNull, Nothing, value)
    End Function

    Private Function Run(Of T)(ByVal sql As String, ByVal values() As Object, ByVal execute As Func(Of OleDb.OleDbCommand, T)) As T
        Using command As OleDb.OleDbCommand = NewCommand(sql, values)
            Dim wasClosed As Boolean = (Me.Connection.State = ConnectionState.Closed)
            If wasClosed Then Me.Connection.Open()
            Try
                Return execute(command)
            Finally
                If wasClosed Then Me.Connection.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Writes the table's added rows to tableName and its changed rows by their key, with a
    ''' parameter for each of the table's columns but the key, which the database makes.
    ''' </summary>
    Protected Function Update(ByVal dataTable As DataTable, ByVal tableName As String, ByVal key As DataColumn) As Integer
        Dim names As New List(Of String)
        For Each column As DataColumn In dataTable.Columns
            If column IsNot key Then names.Add(column.ColumnName)
        Next
        Using adapter As New OleDb.OleDbDataAdapter()
            adapter.InsertCommand = SourceCommand(String.Format("INSERT INTO [{0}] ({1}) VALUES ({2})", tableName, String.Join(", ", names), String.Join(", ", names.Select(Function(n) "?"))), names)
            adapter.UpdateCommand = SourceCommand(String.Format("UPDATE [{0}] SET {1} WHERE {2} = ?", tableName, String.Join(", ", names.Select(Function(n) n & " = ?")), key.ColumnName), names)
            adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter() With {.SourceColumn = key.ColumnName, .SourceVersion = DataRowVersion.Original})
            Return adapter.Update(dataTable)
        End Using
    End Function

    Private Function SourceCommand(ByVal sql As String, ByVal sourceColumns As List(Of String)) As OleDb.OleDbCommand
        Dim command As OleDb.OleDbCommand = NewCommand(sql)
        For Each name As String In sourceColumns
            command.Parameters.Add(New OleDb.OleDbParameter() With {.SourceColumn = name})
        Next
        Return command
    End Function

End Class
