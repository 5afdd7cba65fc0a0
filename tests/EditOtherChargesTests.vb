''' <summary>
''' The Edit Other Charges window as Sub Main starts it, on the program's connection Con.
''' </summary>
Public Class EditOtherChargesTests
    ''' <summary>
    ''' The wording is kept exactly as the form shows it, because the assertions compare whole
    ''' strings.
    ''' </summary>
    Private Const Question As String = "Do you to delete this Record."

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test starts on a fresh database. All
    ''' three customers are checked in, but only Cust-0015 and Cust-0016 have a TblCustomer row. The
    ''' expectations rely on the charges getting IDs 1 to 5 in insert order, with Spa and Paper
    ''' marked Y.
    ''' </summary>
    Public Sub New()
        NewDatabase()
        Execute("INSERT INTO TblCheckIn (CheckInNo, CusID) VALUES (1, ?), (2, ?), (3, ?)", "Cust-0015", "Cust-0016", "Cust-0017")
        Execute("INSERT INTO TblCustomer (CusID, CusName, PassportNo) VALUES (?, ?, ?), (?, ?, ?)", "Cust-0015", "Ann Lee", "P123", "Cust-0016", "Bo Chen", "P456")
        Execute("INSERT INTO charges (cusid, amount, type, status) VALUES (?, ?, ?, ?), (?, ?, ?, ?), (?, ?, ?, ?), (?, ?, ?, ?), (?, ?, ?, ?)",
                "Cust-0015", "20", "Laundry", "N", "Cust-0015", "35", "Minibar", "N", "Cust-0015", "50", "Spa", "Y", "Cust-0016", "15", "Taxi", "N", "Cust-0017", "9", "Paper", "Y")
    End Sub

    Private Function Opened() As feditothercharges
        Dim form As New feditothercharges()
        ' Show runs the form's Load, which fills ComboBox1 before any test reads it.
        form.Show()
        Return form
    End Function

    Private Function Searched(ByVal cusid As String) As feditothercharges
        Dim form As feditothercharges = Opened()
        ' SelectedValue is matched against the combo's ValueMember, the CusID column.
        form.ComboBox1.SelectedValue = cusid
        form.btnSearch.PerformClick()
        Return form
    End Function

    ''' <summary>Selects the list's row with this type as a click does.</summary>
    Private Sub Pick(ByVal form As feditothercharges, ByVal type As String)
        ' SubItems(1) is the type column, since each row is id, type, amount. First throws if no
        ' row has that type. Setting Selected fires no Click, so OnClick is raised as a mouse
        ' click would.
        form.LstCharges.Items.Cast(Of ListViewItem)().First(Function(item) item.SubItems(1).Text = type).Selected = True
        Raise(form.LstCharges, "OnClick", EventArgs.Empty)
    End Sub

    Private Function Listed(ByVal form As feditothercharges) As String()
        ' Each row is rendered as its id, type and amount joined by spaces, for example "1 Laundry
        ' 20".
        Return form.LstCharges.Items.Cast(Of ListViewItem)().Select(Function(item) String.Join(" ", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
    End Function

    Private Function Charges() As String()
        ' Reads the table directly, apart from the form. Ordering by ID makes index 0 the charge
        ' with ID 1.
        Return Rows("SELECT ID, type, amount FROM charges ORDER BY ID").Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub OpensOnTheCheckedInCustomersAndSearchListsTheOpenChargesOfTheOneChosen()
        Dim form As feditothercharges = Opened()
        Assert.Equal(New String() {"Cust-0015", "Cust-0016", "Cust-0017"}, form.ComboBox1.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r(0))))
        form.ComboBox1.SelectedValue = "Cust-0015"
        form.btnSearch.PerformClick()
        Assert.Equal(New String() {"1 Laundry 20", "2 Minibar 35"}, Listed(form))
        ' The name and passport come from TblCustomer for the CusID that was searched.
        Assert.Equal("Ann Lee", form.txtcustname.Text)
        Assert.Equal("P123", form.txtpassnumber.Text)
        form.ComboBox1.SelectedValue = "Cust-0017"
        form.btnSearch.PerformClick()
        Assert.Empty(Listed(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub DoubleClickPutsTheChargesTypeAndAmountIntoTheBoxes()
        Dim form As feditothercharges = Searched("Cust-0015")
        Pick(form, "Minibar")
        Raise(form.LstCharges, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("Minibar", form.txttype.Text)
        Assert.Equal("35", form.txtamount.Text)
        Assert.True(form.txttype.Enabled AndAlso form.txtamount.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub ChangeWritesTheChargeAndReloadsTheListAndTheCombo()
        Dim form As feditothercharges = Searched("Cust-0015")
        Pick(form, "Laundry")
        Raise(form.LstCharges, "OnDoubleClick", EventArgs.Empty)
        form.txttype.Text = "Dry clean"
        form.txtamount.Text = "25"
        Assert.Equal(New String() {"Completed"}, Answering(AddressOf form.btnChange.PerformClick))
        Assert.Equal("1 Dry clean 25", Charges()(0))
        Assert.Equal(New String() {"1 Dry clean 25", "2 Minibar 35"}, Listed(form))
        Assert.Equal("", form.txttype.Text & form.txtamount.Text)
        Assert.Equal("CusID", form.ComboBox1.ValueMember)
        Assert.Equal(3, form.ComboBox1.Items.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub ChangeWritesNothingWithoutAChosenChargeATypeOrAnAmount()
        Dim before As String() = Charges()
        Dim form As feditothercharges = Searched("Cust-0015")
        form.ComboBox1.SelectedValue = "Cust-0017"
        form.btnSearch.PerformClick()
        Assert.Equal(New String() {"Not Iteam Found for Update"}, Answering(AddressOf form.btnChange.PerformClick))
        form.ComboBox1.SelectedValue = "Cust-0015"
        form.btnSearch.PerformClick()
        Pick(form, "Laundry")
        Raise(form.LstCharges, "OnDoubleClick", EventArgs.Empty)
        form.txttype.Text = ""
        Assert.Equal(New String() {"Please Enter Type of Charges"}, Answering(AddressOf form.btnChange.PerformClick))
        form.txttype.Text = "Dry clean"
        form.txtamount.Text = ""
        Assert.Equal(New String() {"Please Enter amount"}, Answering(AddressOf form.btnChange.PerformClick))
        form.txtamount.Text = "25"
        form.ComboBox1.SelectedValue = "Cust-0016"
        form.btnSearch.PerformClick()
        Assert.Equal(New String() {"Not Iteam Found for Update"}, Answering(AddressOf form.btnChange.PerformClick))
        Assert.Equal(before, Charges())
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteAsksAndDeletesTheChargeOnOkOnly()
        Dim form As feditothercharges = Searched("Cust-0015")
        Pick(form, "Laundry")
        form.ComboBox1.SelectedValue = "Cust-0016"
        form.btnSearch.PerformClick()
        ' After the search for Cust-0016 no row is selected, so Delete refuses, just as it does on
        ' the empty list of Cust-0017.
        Assert.Equal(New String() {"Not Iteam Found for Delete"}, Answering(AddressOf form.btnDelete.PerformClick))
        Assert.Equal(5, Charges().Length)
        form.ComboBox1.SelectedValue = "Cust-0017"
        form.btnSearch.PerformClick()
        Assert.Equal(New String() {"Not Iteam Found for Delete"}, Answering(AddressOf form.btnDelete.PerformClick))
        form.ComboBox1.SelectedValue = "Cust-0015"
        form.btnSearch.PerformClick()
        Pick(form, "Laundry")
        form.LstCharges.Items(1).Selected = True
        ' The second argument is the answer given to the question. On Cancel only the question
        ' appears and all five rows remain. On OK, Delete removes Minibar, the row selected after
        ' the click, not the clicked Laundry, and then says "complete".
        Assert.Equal(New String() {Question}, Answering(AddressOf form.btnDelete.PerformClick, "Cancel"))
        Assert.Equal(5, Charges().Length)
        Assert.Equal(New String() {Question, "complete"}, Answering(AddressOf form.btnDelete.PerformClick, "OK"))
        Assert.DoesNotContain("2 Minibar 35", Charges())
        Assert.Equal(New String() {"1 Laundry 20"}, Listed(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheContextMenusDeleteAsksAndDeletesTheChargeOnOkOnly()
        Dim form As feditothercharges = Searched("Cust-0015")
        form.LstCharges.Items(1).Selected = True
        ' Unlike btnDelete, the menu's Delete shows only the question, even on OK. After the
        ' delete the list has no selection, so Edit refuses, and emptying the list makes Delete
        ' refuse.
        Assert.Equal(New String() {Question}, Answering(AddressOf form.DeleteToolStripMenuItem.PerformClick, "Cancel"))
        Assert.Equal(2, Listed(form).Length)
        Assert.Equal(New String() {Question}, Answering(AddressOf form.DeleteToolStripMenuItem.PerformClick, "OK"))
        Assert.Equal(New String() {"1 Laundry 20"}, Listed(form))
        Assert.DoesNotContain("2 Minibar 35", Charges())
        Assert.Equal(New String() {"Not Iteam Found for Update"}, Answering(AddressOf form.EditToolStripMenuItem.PerformClick))
        form.LstCharges.Items.Clear()
        Assert.Equal(New String() {"Not Iteam Found for Delete"}, Answering(AddressOf form.DeleteToolStripMenuItem.PerformClick))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheContextMenusEditFillsInTheGuestAndTheChargeAndEnablesTheBoxes()
        Dim form As feditothercharges = Searched("Cust-0015")
        Assert.Equal(New String() {"Not Iteam Found for Update"}, Answering(AddressOf form.EditToolStripMenuItem.PerformClick))
        form.txtcustname.Text = ""
        form.LstCharges.Items(1).Selected = True
        form.EditToolStripMenuItem.PerformClick()
        ' Edit fetches the name and passport again (txtcustname was blanked first) and fills in
        ' the selected charge. It enables the type and amount boxes but leaves the name box
        ' disabled.
        Assert.Equal(New String() {"Ann Lee", "P123", "Minibar", "35"}, {form.txtcustname.Text, form.txtpassnumber.Text, form.txttype.Text, form.txtamount.Text})
        Assert.True(form.txttype.Enabled AndAlso form.txtamount.Enabled AndAlso Not form.txtcustname.Enabled)
        Answering(AddressOf form.btnDelete.PerformClick, "OK")
        Assert.Equal(New String() {"Not Iteam Found for Update"}, Answering(AddressOf form.EditToolStripMenuItem.PerformClick))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheAmountTakesDigitsAndBackspaceOnlyAndCloseClosesTheWindow()
        Dim form As feditothercharges = Searched("Cust-0015")
        Dim refused As String = ""
        ' ChrW(8) is backspace. A key counts as refused when the handler sets Handled, which makes
        ' the TextBox drop it; the digits and backspace pass, while "a", "." and "-" are refused.
        For Each key As Char In "5a.-0" & ChrW(8)
            Dim e As New KeyPressEventArgs(key)
            Raise(form.txtamount, "OnKeyPress", e)
            If e.Handled Then refused &= key
        Next
        Assert.Equal("a.-", refused)
        form.btnClose.PerformClick()
        ' Closing a form shown modelessly disposes it, so IsDisposed shows that btnClose closed
        ' the window.
        Assert.True(form.IsDisposed)
    End Sub
End Class
