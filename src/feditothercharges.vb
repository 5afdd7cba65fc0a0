''' <summary>
''' Lists the charge rows with status N for a customer picked from the check-in table, and lets the
''' user edit the type and amount of one row or delete it. Load fills the combo box; Search stores
''' the customer ID, fills the list and shows name and passport; a click, double-click or
''' context-menu pick sets the selected row ID. Change and both deletes run a command against that
''' ID, then reload the list for the stored customer and reload the combo box. Every query goes
''' through one shared command and adapter, and its parameters are cleared before and after each
''' use. Search must run first, because it sets the customer ID that the reloads use.
''' </summary>
Public Class feditothercharges
    ''' <summary>
    ''' Customer ID taken at the last Search. Change and both deletes reload the list for this
    ''' value, not for whatever the combo box shows now.
    ''' </summary>
    Dim cusid As String
    ''' <summary>
    ''' One adapter serves every query. Its SelectCommand is pointed at the shared command before
    ''' each Fill.
    ''' </summary>
    Dim Da As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Serves both as the combo box's data source and as scratch space for the reloaded charge
    ''' list. That is why every reload of the list is followed by a reload of the combo list.
    ''' </summary>
    Dim Dt As New DataTable
    Dim Dt1 As New DataTable
    Dim dt2 As New DataTable
    Dim dt3 As New DataTable

    ''' <summary>
    ''' Loop variable reused by each handler that reads the first selected list item.
    ''' </summary>
    Dim Li As ListViewItem
    ''' <summary>
    ''' Holds the ID of the row last selected, clicked, double-clicked or picked from the context
    ''' menu. Change and Delete act on this value. Search and each delete clear it; while it is empty,
    ''' Change, Delete and the context menu's Edit report that no item is found.
    ''' </summary>
    Dim id As String

    ''' <summary>
    ''' Resets the selection, takes the combo text as the customer, then loads that customer's
    ''' status-N charges and their name and passport.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LstCharges.Items.Clear()
        id = Nothing
        cusid = ComboBox1.Text



        ' Data In List

        Dt1.Clear()
        ' Columns are cleared as well as rows, so that Fill builds the schema from this query
        ' instead of merging it with the previous one.
        Dt1.Columns.Clear()

        dt2.Clear()
        dt2.Columns.Clear()

        Dim query As String
        ' The ? placeholders are positional under OleDb. The parameter names are ignored, and the
        ' order of AddWithValue calls must match the order of the placeholders.
        query = "select id,type,amount from charges where cusid =? and status='" & "N" & "'"
        Com.CommandText = query
        Com.Parameters.Clear()
        Com.Parameters.AddWithValue("@cusid", cusid)
        Da.SelectCommand = Com
        Dt.TableName = "Price"
        Da.Fill(Dt1)
        Com.Parameters.Clear()
        ' With no charge rows, the list stays empty and the group boxes keep their current state.
        ' The customer lookup below still runs.
        If Dt1.Rows.Count > 0 Then

            GroupBox1.Enabled = True
            GroupBox2.Enabled = True

            ' All four fields are locked until a row is double-clicked or picked with Edit.
            txtcustname.Enabled = False
            txtpassnumber.Enabled = False
            txtamount.Enabled = False
            txttype.Enabled = False
            For i = 0 To Dt1.Rows.Count - 1
                ' Columns 0, 1 and 2 are id, type and amount, as named in the select above. The id
                ' becomes the item text that the selection handlers read.
                AddDataToLvw(Me.LstCharges, Dt1.Rows.Item(i).Item(0).ToString, Dt1.Rows.Item(i).Item(1).ToString, Dt1.Rows.Item(i).Item(2).ToString)
            Next
        End If


        Dim query1 As String
        query1 = "select cusname,passportno from TblCustomer where  cusid=?"
        Com.CommandText = query1
        Com.Parameters.Clear()
        Com.Parameters.AddWithValue("@cusid", cusid)
        Da.SelectCommand = Com
        Dt1.TableName = "Price22"
        Da.Fill(dt2)
        Com.Parameters.Clear()
        ' If no customer row matches, the name and passport boxes keep whatever they showed
        ' before.
        If dt2.Rows.Count > 0 Then
            txtcustname.Text = dt2.Rows(0).Item(0).ToString
            txtpassnumber.Text = dt2.Rows(0).Item(1).ToString

        End If
        ' End


    End Sub

    ''' <summary>
    ''' Disables both group boxes until a Search finds charges, then binds the combo box to every
    ''' CusID in TblCheckIn.
    ''' </summary>
    Private Sub feditothercharges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GroupBox1.Enabled = False
        GroupBox2.Enabled = False


        Com.CommandText = "Select CusID from TblCheckIn"
        Da.SelectCommand = Com
        Dt.TableName = "Price"
        Da.Fill(Dt)
        ComboBox1.DataSource = Dt
        ' Both members use the single column's name, so the value and the displayed text are the
        ' same CusID.
        ComboBox1.ValueMember = Dt.Columns.Item(0).ToString
        ComboBox1.DisplayMember = Dt.Columns.Item(0).ToString
    End Sub

    ''' <summary>
    ''' Loads the first selected row's type and amount into the edit boxes and unlocks them.
    ''' </summary>
    Private Sub LstCharges_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstCharges.DoubleClick

        dt3.Clear()
        dt3.Columns.Clear()

        ' Only the first selected item counts. With nothing selected, id keeps its previous value.
        For Each Li In LstCharges.SelectedItems

            id = Li.Text
            Exit For
        Next


        Dim query2 As String
        query2 = "select * from charges where ID=?"

        dt3.Clear()
        dt3.Columns.Clear()


        Com.CommandText = query2
        Com.Parameters.Clear()
        ' CLng turns the list item's text into the numeric ID used in the where clause.
        Com.Parameters.AddWithValue("@id", CLng(id))
        Da.SelectCommand = Com
        Dt.TableName = "Price"
        Da.Fill(dt3)
        Com.Parameters.Clear()
        If dt3.Rows.Count > 0 Then
            txttype.Enabled = True
            txtamount.Enabled = True
            ' Because of select *, these indexes depend on the table's column order: index 3 is
            ' shown as type and index 2 as amount.
            txttype.Text = dt3.Rows(0).Item(3).ToString
            txtamount.Text = dt3.Rows(0).Item(2).ToString
        End If

    End Sub

    ''' <summary>
    ''' Writes the edited type and amount to the selected row, then reloads the list and the combo
    ''' box.
    ''' </summary>
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click


        ' A cleared id (Nothing) compares equal to "" in VB, so the check fails after Search or a
        ' delete until a row is selected again.
        If LstCharges.Items.Count > 0 And id <> "" Then

            If txttype.Text <> "" Then

                If txtamount.Text <> "" Then
                    Dim str As String
                    str = "Update charges set type=?,amount=? where ID=?"
                    Com.CommandText = str
                    Com.Parameters.Clear()
                    Com.Parameters.AddWithValue("@type", txttype.Text)
                    ' The amount is sent as text. txtamount_KeyPress limits typed input to digits.
                    Com.Parameters.AddWithValue("@amount", txtamount.Text)
                    Com.Parameters.AddWithValue("@id", CLng(id))
                    Da.SelectCommand = Com
                    Com.ExecuteNonQuery()
                    Com.Parameters.Clear()
                    MessageBox.Show("Completed")
                    ' fill in List

                    LstCharges.Items.Clear()
                    ' Reload the list for the customer stored at Search time.
                    Dt.Clear()
                    Dt.Columns.Clear()
                    Dim query As String
                    query = "select id,type,amount from charges where cusid =? and status='" & "N" & "'"
                    Com.CommandText = query
                    Com.Parameters.Clear()
                    Com.Parameters.AddWithValue("@cusid", cusid)
                    Da.SelectCommand = Com
                    Dt.TableName = "Price"
                    Da.Fill(Dt)
                    Com.Parameters.Clear()
                    For i = 0 To Dt.Rows.Count - 1
                        AddDataToLvw(Me.LstCharges, Dt.Rows.Item(i).Item(0).ToString, Dt.Rows.Item(i).Item(1).ToString, Dt.Rows.Item(i).Item(2).ToString)
                    Next
                    txttype.Text = ""
                    txtamount.Text = ""

                    ' Dt now holds charge rows but is also the combo box's source. It is cleared,
                    ' refilled from TblCheckIn and bound again.
                    Dt.Clear()
                    Dt.Columns.Clear()

                    Com.CommandText = "Select CusID from TblCheckIn"
                    Da.SelectCommand = Com
                    Dt.TableName = "Price"
                    Da.Fill(Dt)
                    ComboBox1.DataSource = Dt
                    ComboBox1.ValueMember = Dt.Columns.Item(0).ToString
                    ComboBox1.DisplayMember = Dt.Columns.Item(0).ToString


                    ' END

                Else

                    MessageBox.Show("Please Enter amount")
                End If

            Else
                MessageBox.Show("Please Enter Type of Charges")
            End If
        Else
            MessageBox.Show("Not Iteam Found for Update")

        End If

    End Sub

    ''' <summary>
    ''' After an OK confirmation, deletes the selected row by ID, clears id, and reloads the list
    ''' and the combo box.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If LstCharges.Items.Count > 0 And id <> "" Then
            Dim result As MsgBoxResult
            result = MsgBox("Do you to delete this Record.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton1, "Hotel Management System")
            ' Cancel leaves the row in place.
            If result = MsgBoxResult.Ok Then
                Dim str As String
                str = "Delete from charges where ID=?"

                Com.CommandText = str
                Com.Parameters.Clear()
                Com.Parameters.AddWithValue("@id", CLng(id))
                Da.SelectCommand = Com
                Com.ExecuteNonQuery()
                Com.Parameters.Clear()
                ' Clearing id makes Change and Delete refuse to act until another row is selected.
                id = Nothing
                MessageBox.Show("complete")

                LstCharges.Items.Clear()
                Dt.Clear()
                Dt.Columns.Clear()

                Dim query As String
                query = "select id,type,amount from charges where cusid =? and status='" & "N" & "'"
                Com.CommandText = query
                Com.Parameters.Clear()
                Com.Parameters.AddWithValue("@cusid", cusid)
                Da.SelectCommand = Com
                Dt.TableName = "Price"
                Da.Fill(Dt)
                Com.Parameters.Clear()
                For i = 0 To Dt.Rows.Count - 1
                    AddDataToLvw(Me.LstCharges, Dt.Rows.Item(i).Item(0).ToString, Dt.Rows.Item(i).Item(1).ToString, Dt.Rows.Item(i).Item(2).ToString)
                Next
                txttype.Text = ""
                txtamount.Text = ""

                Dt.Clear()
                Dt.Columns.Clear()

                Com.CommandText = "Select CusID from TblCheckIn"
                Da.SelectCommand = Com
                Dt.TableName = "Price"
                Da.Fill(Dt)
                ComboBox1.DataSource = Dt
                ComboBox1.ValueMember = Dt.Columns.Item(0).ToString
                ComboBox1.DisplayMember = Dt.Columns.Item(0).ToString

            End If

        Else
            MessageBox.Show("Not Iteam Found for Delete")

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs only when a row has already been selected. It then re-reads the selection and fills all
    ''' four boxes from the customer and charge tables.
    ''' </summary>
    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        If LstCharges.Items.Count > 0 And id <> "" Then

            ' Refreshes id from the current selection. If nothing is selected, the earlier id is
            ' used.
            For Each Li In LstCharges.SelectedItems
                id = Li.Text
                Exit For
            Next
            dt2.Clear()
            dt2.Columns.Clear()
            dt3.Clear()
            dt3.Columns.Clear()


            'change function
            Dim query1, query2 As String

            query1 = "select * from TblCustomer where CusID=?"
            dt2.Clear()
            dt2.Columns.Clear()
            Com.CommandText = query1
            Com.Parameters.Clear()
            Com.Parameters.AddWithValue("@cusid", cusid)
            Da.SelectCommand = Com
            Dt.TableName = "Price"
            Da.Fill(dt2)
            Com.Parameters.Clear()


            query2 = "select * from charges where ID=?"

            dt3.Clear()
            dt3.Columns.Clear()

            Com.CommandText = query2
            Com.Parameters.Clear()
            Com.Parameters.AddWithValue("@id", CLng(id))
            Da.SelectCommand = Com
            Dt.TableName = "Price"
            Da.Fill(dt3)
            Com.Parameters.Clear()


            ' Name and passport come from TblCustomer columns 1 and 9 by position, and type and
            ' amount from charges columns 3 and 2.
            txtcustname.Text = dt2.Rows(0).Item(1).ToString
            txtpassnumber.Text = dt2.Rows(0).Item(9).ToString
            txttype.Text = dt3.Rows(0).Item(3).ToString
            txtamount.Text = dt3.Rows(0).Item(2).ToString


            GroupBox1.Enabled = True
            txttype.Enabled = True
            txtamount.Enabled = True
            btnChange.Enabled = True
            btnDelete.Enabled = True
            txtcustname.Enabled = False
            txtpassnumber.Enabled = False
        Else
            MessageBox.Show("Not Iteam Found for Update")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Delete button, this checks only that the list has rows. id comes from the first
    ''' selected item, or else keeps its last value.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click

        If LstCharges.Items.Count > 0 Then

            For Each Li In LstCharges.SelectedItems
                id = Li.Text
                Exit For
            Next
            'DELETE BUTTON CLICK

            Dim result As MsgBoxResult
            result = MsgBox("Do you to delete this Record.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton1, "Hotel Management System")
            If result = MsgBoxResult.Ok Then
                Dim str As String
                str = "Delete from charges where ID=?"

                Com.CommandText = str
                Com.Parameters.Clear()
                Com.Parameters.AddWithValue("@id", CLng(id))
                Da.SelectCommand = Com
                Com.ExecuteNonQuery()
                Com.Parameters.Clear()
                id = Nothing

                LstCharges.Items.Clear()
                Dt.Clear()
                Dt.Columns.Clear()

                Dim query As String
                query = "select id,type,amount from charges where cusid =? and status='" & "N" & "'"
                Com.CommandText = query
                Com.Parameters.Clear()
                Com.Parameters.AddWithValue("@cusid", cusid)
                Da.SelectCommand = Com
                Dt.TableName = "Price"
                Da.Fill(Dt)
                Com.Parameters.Clear()
                For i = 0 To Dt.Rows.Count - 1
                    AddDataToLvw(Me.LstCharges, Dt.Rows.Item(i).Item(0).ToString, Dt.Rows.Item(i).Item(1).ToString, Dt.Rows.Item(i).Item(2).ToString)
                Next
                txttype.Text = ""
                txtamount.Text = ""

            End If

            ' The combo reload sits outside the OK branch, so it also runs when the user cancels.
            Dt.Clear()
            Dt.Columns.Clear()

            Com.CommandText = "Select CusID from TblCheckIn"
            Da.SelectCommand = Com
            Dt.TableName = "Price"
            Da.Fill(Dt)
            ComboBox1.DataSource = Dt
            ComboBox1.ValueMember = Dt.Columns.Item(0).ToString
            ComboBox1.DisplayMember = Dt.Columns.Item(0).ToString

        Else
            MessageBox.Show("Not Iteam Found for Delete")

        End If

    End Sub

    ''' <summary>
    ''' Handles both Click and SelectedIndexChanged and records the first selected item's text as
    ''' id. Deselecting leaves id unchanged.
    ''' </summary>
    Private Sub LstCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstCharges.Click, LstCharges.SelectedIndexChanged

        For Each Li In LstCharges.SelectedItems
            id = Li.Text
            Exit For
        Next

    End Sub

    ''' <summary>
    ''' Lets only digit keys and Backspace through, so amounts are typed as whole numbers.
    ''' </summary>
    Private Sub txtamount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtamount.KeyPress
        ' Digits are codes 48 to 57. '5' is 53 and passes; '.' is 46 and is blocked.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' Backspace (8) falls below 48 and is blocked by the line above, so it is allowed again
        ' here.
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub
End Class
