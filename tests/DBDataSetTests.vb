Imports System.IO

Public Class DBDataSetTests
    <Fact>
    Public Sub TypedRowsAreFoundByKeyJoinedByTheRelationAndSurviveAnXmlRoundTrip()
        Dim data As New DBDataSet()
        Dim price As DBDataSet.tblPriceRow = data.tblPrice.AddtblPriceRow(1, "Deluxe", "80")
        Dim room As DBDataSet.TblRoomsRow = data.TblRooms.AddTblRoomsRow(1, 101, price, "First")
        Dim charge As DBDataSet.chargesRow = data.charges.AddchargesRow("Cust-0015", "20", "Laundry", "N")
        data.test1.Addtest1Row(New Date(2026, 12, 1), "Cust-0015", "Ann Lee", "F", "1 Main St", "10", 240, "80", "admin")

        Assert.Same(room, data.TblRooms.FindByRoomNo(101))
        Assert.Same(price, room.tblPriceRow)
        Assert.Equal(New DBDataSet.TblRoomsRow() {room}, price.GetTblRoomsRows())
        ' The first row added to charges gets the ID -1 before any database is involved, so
        ' FindByID can look it up at once.
        Assert.Equal(-1, charge.ID)
        Assert.Same(charge, data.charges.FindByID(-1))

        Dim xml As New StringWriter()
        ' WriteSchema puts the schema in the XML next to the rows, so ReadXml restores typed
        ' values and relations; for example, Total comes back as the number 240.0, not as text.
        data.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New DBDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal("Laundry", copy.charges.FindByID(-1).type)
        Assert.Equal("Deluxe", copy.TblRooms.FindByRoomNo(101).tblPriceRow.RoomType)
        Assert.Equal(240.0, copy.test1(0).Total)
        Assert.Equal("admin", copy.test1(0).username)
    End Sub

    <Fact>
    Public Sub DeletingARowRaisesTheTablesDeletingAndDeletedEvents()
        Dim data As New DBDataSet()
        Dim seen As New List(Of String)()
        ' Deleting is raised before Deleted for the same row, and e.Action reads "Delete". test1
        ' has only a Deleted handler, so it adds a single entry.
        AddHandler data.TblCheckIn_Query.TblCheckIn_QueryRowDeleting, Sub(sender, e) seen.Add("deleting " & e.Row.CheckInNo)
        AddHandler data.TblCheckIn_Query.TblCheckIn_QueryRowDeleted, Sub(sender, e) seen.Add("deleted " & e.Action.ToString())
        AddHandler data.test1.test1RowDeleted, Sub(sender, e) seen.Add("test1 deleted")
        data.TblCheckIn_Query.AddTblCheckIn_QueryRow(7).Delete()
        data.test1.Addtest1Row(Date.Today, "C", "N", "F", "A", "0", 0, "0", "u").Delete()
        Assert.Equal(New String() {"deleting 7", "deleted Delete", "test1 deleted"}, seen)
    End Sub
End Class
