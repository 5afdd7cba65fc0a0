Imports Hotel_Management_System.DBDataSetTableAdapters

''' <summary>
''' TableAdapterManager.UpdateAll through the program's table adapters, on a database made from DB.sql.
''' </summary>
Public Class TableAdapterManagerTests
    Public Sub New()
        ' The two charges get IDs 1 and 2.
        NewDatabase()
        Execute("INSERT INTO charges (cusid, amount, type, status) VALUES (?, ?, ?, ?), (?, ?, ?, ?)", "Cust-0015", "20", "Laundry", "N", "Cust-0015", "35", "Minibar", "N")
    End Sub

    ''' <summary>The charges as the database holds them, with the data set's rows for them.</summary>
    Private Function Loaded(ByVal data As DBDataSet) As DBDataSet.chargesRow()
        ' LoadDataRow with True accepts each row, so the loaded rows are Unchanged and UpdateAll
        ' sees only the edits made afterwards.
        Return Rows("SELECT * FROM charges").Rows.Cast(Of DataRow)().Select(Function(r) CType(data.charges.LoadDataRow(r.ItemArray, True), DBDataSet.chargesRow)).ToArray()
    End Function

    Private Function Saved(ByVal table As String) As String()
        Return Rows("SELECT * FROM " & table).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    ''' <summary>Makes the test's database log each statement on tblPrice and TblRooms to a table.</summary>
    Private Sub LogStatements()
        Execute("CREATE TABLE log (entry TEXT)")
        For Each table As String In {"tblPrice", "TblRooms"}
            For Each statement As String In {"INSERT", "UPDATE", "DELETE"}
                ' AFTER triggers fire once per affected row and log entries such as "INSERT
                ' tblPrice", so the log table records the order in which the manager sent its
                ' statements.
                Execute(String.Format("CREATE TRIGGER {0}{1} AFTER {1} ON {0} BEGIN INSERT INTO log VALUES ('{1} {0}'); END", table, statement))
            Next
        Next
    End Sub

    <Fact>
    Public Sub UpdateAllSavesTheAddedChangedAndDeletedRows()
        Dim data As New DBDataSet()
        Dim rows As DBDataSet.chargesRow() = Loaded(data)
        rows(0).amount = "25"
        rows(1).Delete()
        data.charges.AddchargesRow("Cust-0016", "15", "Taxi", "N")
        Dim manager As New TableAdapterManager() With {.chargesTableAdapter = New chargesTableAdapter()}
        ' The count of 3 is one update, one delete and one insert. The added row gets ID 3, and
        ' after the save the data set holds no pending changes.
        Assert.Equal(3, manager.UpdateAll(data))
        Assert.Equal(New String() {"1 Cust-0015 25 Laundry N", "3 Cust-0016 15 Taxi N"}, Saved("charges"))
        Assert.False(data.HasChanges())
    End Sub

    <Fact>
    Public Sub ParentRowsAreInsertedBeforeAndDeletedAfterTheirChildrenInTheOrderChosen()
        LogStatements()
        Dim data As New DBDataSet()
        Dim manager As New TableAdapterManager() With {.tblPriceTableAdapter = New tblPriceTableAdapter(), .TblRoomsTableAdapter = New TblRoomsTableAdapter()}
        Dim price As DBDataSet.tblPriceRow = data.tblPrice.AddtblPriceRow(1, "Deluxe", "80")
        data.TblRooms.AddTblRoomsRow(1, 101, price, "First")
        ' The first save inserts the price before the room that refers to it. The second save logs
        ' its insert before its update, which shows the default order puts inserts first. After
        ' switching to UpdateInsertDelete, the update comes first. The final save deletes the room
        ' before its price.
        manager.UpdateAll(data)
        Assert.Equal(New String() {"1 101 1 First"}, Saved("TblRooms"))

        price.UnitPrice = "90"
        data.tblPrice.AddtblPriceRow(2, "Single", "50")
        manager.UpdateAll(data)
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        price.UnitPrice = "95"
        data.tblPrice.AddtblPriceRow(3, "Twin", "60")
        manager.UpdateAll(data)

        data.TblRooms.FindByRoomNo(101).Delete()
        price.Delete()
        manager.UpdateAll(data)
        Assert.Equal(New String() {"2 Single 50", "3 Twin 60"}, Saved("tblPrice"))
        Assert.Empty(Saved("TblRooms"))
        Assert.Equal(New String() {"INSERT tblPrice", "INSERT TblRooms", "INSERT tblPrice", "UPDATE tblPrice", "UPDATE tblPrice", "INSERT tblPrice", "DELETE TblRooms", "DELETE tblPrice"},
                     Saved("log"))
    End Sub

    <Fact>
    Public Sub AFailingStatementRollsTheWholeSaveBackAndTheBackupRestoresTheRows()
        For Each backup As Boolean In {False, True}
            Dim data As New DBDataSet()
            Dim rows As DBDataSet.chargesRow() = Loaded(data)
            Dim added As DBDataSet.chargesRow = data.charges.AddchargesRow("Cust-0016", "15", "Taxi", "N")
            rows(0).amount = "25"
            Execute("DELETE FROM charges WHERE ID = 1")
            Dim manager As New TableAdapterManager() With {.chargesTableAdapter = New chargesTableAdapter(), .BackupDataSetBeforeUpdate = backup}
            Assert.Throws(Of DBConcurrencyException)(Function() manager.UpdateAll(data))
            Assert.Equal(New String() {"2 Cust-0015 35 Minibar N"}, Saved("charges"))
            Assert.Equal(DataRowState.Added, data.charges.Select("type = 'Taxi'")(0).RowState)
            Assert.Equal("25", data.charges.FindByID(1).amount)
            Assert.Equal(DataRowState.Modified, data.charges.FindByID(1).RowState)
            Execute("INSERT INTO charges (ID, cusid, amount, type, status) VALUES (1, ?, ?, ?, ?)", "Cust-0015", "20", "Laundry", "N")
        Next
    End Sub

    <Fact>
    Public Sub AdaptersOnAnotherConnectionStringAreRefused()
        Dim manager As New TableAdapterManager() With {.chargesTableAdapter = New chargesTableAdapter()}
        Dim other As New TblRoomsTableAdapter()
        ' The manager accepts only adapters whose connection string matches that of the adapters
        ' it already has; a new TblRoomsTableAdapter, which uses the default string, is accepted.
        other.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Other.mdb"
        Assert.Throws(Of ArgumentException)(Sub() manager.TblRoomsTableAdapter = other)
        manager.TblRoomsTableAdapter = New TblRoomsTableAdapter()
        Assert.NotNull(manager.TblRoomsTableAdapter)
    End Sub
End Class
