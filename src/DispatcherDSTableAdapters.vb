' The table adapters of DispatcherDS: each fills its typed table from the Dispatcher database, or
' writes to it, on the connection the caller sets.
Namespace DispatcherDSTableAdapters

    ''' <summary>
    ''' Fill here clears the typed table before loading, so a table passed in again holds only the
    ''' latest query's rows. Each Fill method returns the number of rows loaded.
    ''' </summary>
    Friend Class JobsTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillByJobNumber(ByVal dataTable As DispatcherDS.JobsDataTable, ByVal jobNumber As Integer) As Integer
            Return Fill(dataTable, "SELECT * FROM Jobs WHERE (jobJobNumber = ?)", jobNumber)
        End Function

        Friend Function FillByJobRID(ByVal dataTable As DispatcherDS.JobsDataTable, ByVal jobRID As Integer) As Integer
            Return Fill(dataTable, "SELECT * FROM Jobs WHERE (jobJobRID = ?)", jobRID)
        End Function

        ''' <summary>The RID of the job with this number, or Nothing when no job has it.</summary>
        Friend Function GetJobRIDByJobNumber(ByVal jobNumber As Integer) As Integer?
            ' Scalar gives Nothing both when no row matches and when the column is DBNull. With
            ' several jobs of one number, the first row returned wins, and the query has no ORDER
            ' BY.
            Dim value As Object = Scalar("SELECT jobJobRID FROM Jobs WHERE (jobJobNumber = ?)", jobNumber)
            ' New Integer?() is needed here because If(…, Nothing, CInt(value)) would take the
            ' type Integer. That would turn "no job" into RID 0.
            Return If(value Is Nothing, New Integer?(), CInt(value))
        End Function

        Friend Overloads Function Update(ByVal dataTable As DispatcherDS.JobsDataTable) As Integer
            ' Added rows are inserted with every column except jobJobRID, which the database
            ' assigns. Changed rows are updated where jobJobRID equals the row's original value.
            ' The result is the number of rows written.
            Return Update(dataTable, "Jobs", dataTable.jobJobRIDColumn)
        End Function

    End Class

    Friend Class StatusHistoryTableAdapter
        Inherits OleDbTableAdapter

        Friend Function Insert(ByVal sthJobRID As Integer, ByVal sthSusRID As Integer, ByVal sthDTStatus As Date, ByVal sthReason As String) As Integer
            ' The four values bind in order to the four "?" markers. The result is the rows
            ' inserted, 1 on success.
            Return Execute("INSERT INTO StatusHistory (sthJobRID, sthSusRID, sthDTStatus, sthReason) VALUES (?, ?, ?, ?)", sthJobRID, sthSusRID, sthDTStatus, sthReason)
        End Function

        Friend Function FillByJobRID(ByVal dataTable As DispatcherDS.StatusHistoryDataTable, ByVal jobRID As Integer) As Integer
            ' Ordered by sthRID, so entries come back in RID order. The tests expect the "created"
            ' entry before the "updated status" one.
            Return Fill(dataTable, "SELECT * FROM StatusHistory WHERE (sthJobRID = ?) ORDER BY sthRID", jobRID)
        End Function

    End Class

    Friend Class ClientsTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillByAccountNumberDesc(ByVal dataTable As DispatcherDS.ClientsDataTable, ByVal accountNumber As String) As Integer
            ' Newest first: when several clients share an account number, row 0 is the one with
            ' the highest cliClientRID.
            Return Fill(dataTable, "SELECT * FROM Clients WHERE (cliAccountNumber = ?) ORDER BY cliClientRID DESC", accountNumber)
        End Function

        Friend Function FillByCompanyDesc(ByVal dataTable As DispatcherDS.ClientsDataTable, ByVal company As String) As Integer
            ' Same ordering as by account: row 0 is the highest cliClientRID with that company
            ' name.
            Return Fill(dataTable, "SELECT * FROM Clients WHERE (cliCompany = ?) ORDER BY cliClientRID DESC", company)
        End Function

        Friend Function FillByClientRID(ByVal dataTable As DispatcherDS.ClientsDataTable, ByVal clientRID As Integer) As Integer
            Return Fill(dataTable, "SELECT * FROM Clients WHERE (cliClientRID = ?)", clientRID)
        End Function

    End Class

    Friend Class LockTableAdapter
        Inherits OleDbTableAdapter

        Friend Overloads Function Fill(ByVal dataTable As DispatcherDS.LockDataTable) As Integer
            ' The whole Lock table is read. The tests keep a single row there, holding the last
            ' job number and the dispatch centre.
            Return Fill(dataTable, "SELECT * FROM [Lock]")
        End Function

        Friend Overloads Function Update(ByVal dataTable As DispatcherDS.LockDataTable) As Integer
            ' Writes added and changed Lock rows, keyed on locRID, the same way as the Jobs
            ' update.
            Return Update(dataTable, "Lock", dataTable.locRIDColumn)
        End Function

    End Class

    Friend Class OptionsTableAdapter
        Inherits OleDbTableAdapter

        Friend Overloads Function Fill(ByVal dataTable As DispatcherDS.OptionsDataTable) As Integer
            Return Fill(dataTable, "SELECT * FROM Options")
        End Function

    End Class

    Friend Class PriceJobTypeTableAdapter
        Inherits OleDbTableAdapter

        ''' <summary>The client's prices of the job type, with the type's own columns beside them.</summary>
        Friend Function FillByClientRIDJobType(ByVal dataTable As DispatcherDS.PriceJobTypeDataTable, ByVal clientRID As Integer, ByVal jobType As String) As Integer
            ' The inner join gives no row when the client has no price for that type. In the
            ' tests, client 1's Delivery price of 60 is used, while Courier, with no price row,
            ' costs the type's 25.
            Return Fill(dataTable, "SELECT PriceJobType.prcRID, PriceJobType.prcTypeRID, PriceJobType.prcClientRID, PriceJobType.prcAmount, " &
                        "Types.typTypeRID, Types.typTypeName, Types.typTypeAmount, Types.typResponseTime " &
                        "FROM PriceJobType INNER JOIN Types ON PriceJobType.prcTypeRID = Types.typTypeRID " &
                        "WHERE (PriceJobType.prcClientRID = ?) AND (Types.typTypeName = ?)", clientRID, jobType)
        End Function

    End Class

    Friend Class TypesTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillByTypeName(ByVal dataTable As DispatcherDS.TypesDataTable, ByVal typeName As String) As Integer
            Return Fill(dataTable, "SELECT * FROM Types WHERE (typTypeName = ?)", typeName)
        End Function

    End Class

    Friend Class SuburbTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillBySuburbName(ByVal dataTable As DispatcherDS.SuburbDataTable, ByVal suburbName As String) As Integer
            Return Fill(dataTable, "SELECT * FROM Suburb WHERE (subSuburbName = ?)", suburbName)
        End Function

    End Class

    Friend Class VehiclesTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillByDisplayName(ByVal dataTable As DispatcherDS.VehiclesDataTable, ByVal displayName As String) As Integer
            Return Fill(dataTable, "SELECT * FROM Vehicles WHERE (vehDisplayName = ?)", displayName)
        End Function

    End Class

    Friend Class WarningsTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillBySearchText(ByVal dataTable As DispatcherDS.WarningsDataTable, ByVal searchText As String) As Integer
            ' Exact match only. FillByLikeSearchText below is the pattern form.
            Return Fill(dataTable, "SELECT * FROM Warnings WHERE (wrnSearchText = ?)", searchText)
        End Function

        ''' <summary>likeSearchText is a LIKE pattern: the caller adds the % wildcards.</summary>
        Friend Function FillByLikeSearchText(ByVal dataTable As DispatcherDS.WarningsDataTable, ByVal likeSearchText As String) As Integer
            Return Fill(dataTable, "SELECT * FROM Warnings WHERE (wrnSearchText LIKE ?)", likeSearchText)
        End Function

    End Class

End Namespace
