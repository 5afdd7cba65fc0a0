Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QCheckOutRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The debugger steps over this accessor when it is set to debug only user code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusID() As String
            Get
                Try 
                    ' Reading an empty cell makes this cast throw InvalidCastException, which is
                    ' rethrown as StrongTypingException naming the column and table. Call
                    ' IsCusIDNull first when the column may be empty.
                    Return CType(Me(Me.tableQCheckOut.CusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated here. Other failures from the row
                    ' indexer, such as reading a deleted row, reach the caller unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusID' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events. For a row already in the table, it also leaves the row in
                ' a modified state until AcceptChanges.
                Me(Me.tableQCheckOut.CusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusName() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.CusNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusName' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.CusNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PassportNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.PassportNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassportNo' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.PassportNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.CardNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardNo' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.CardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckInDate() As Date
            Get
                Try 
                    ' Date is a value type with no null, so an empty check-in cell can only
                    ' surface as the StrongTypingException below, never as a default date. Test
                    ' IsCheckInDateNull first.
                    Return CType(Me(Me.tableQCheckOut.CheckInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckInDate' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.CheckInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckOutDate() As Date
            Get
                Try 
                    ' As with CheckInDate, an empty check-out cell throws here instead of
                    ' returning a default date.
                    Return CType(Me(Me.tableQCheckOut.CheckOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOutDate' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.CheckOutDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Staying() As Integer
            Get
                Try 
                    ' This row only stores Staying, charges, UnitPrice and Total side by side.
                    ' Setting one never recalculates the others, so any total must be worked out
                    ' by the caller.
                    Return CType(Me(Me.tableQCheckOut.StayingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Staying' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.StayingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property charges() As String
            Get
                Try 
                    ' charges is held as text. A value such as "150" has to be parsed before it
                    ' can be added to the Double held in Total.
                    Return CType(Me(Me.tableQCheckOut.chargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'charges' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.chargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomType() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.RoomTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomType' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.RoomTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    ' RoomNo is an Integer in this row and in the QFree, QRBooking and QRoom rows,
                    ' so room numbers can be matched across these tables without conversion.
                    Return CType(Me(Me.tableQCheckOut.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.RoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Floor() As String
            Get
                Try 
                    ' Floor is text while RoomNo is an Integer. Sorting or comparing floors is
                    ' therefore by characters, so "10" comes before "2".
                    Return CType(Me(Me.tableQCheckOut.FloorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Floor' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.FloorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As String
            Get
                Try 
                    ' UnitPrice is text even though Total is a Double. Multiplying it by Staying
                    ' needs a parse first, for example "80" and 3 give 240.
                    Return CType(Me(Me.tableQCheckOut.UnitPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Double
            Get
                Try 
                    ' Total is the only floating-point column in this row, so comparisons on it
                    ' follow Double rounding. For example, 0.1 + 0.2 does not equal 0.3 exactly.
                    Return CType(Me(Me.tableQCheckOut.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableQCheckOut.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'QCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQCheckOut.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusIDNull() As Boolean
            ' IsNull tests the current version of the cell for DBNull and does not throw on an
            ' empty cell. This makes it the guard to call before the CusID getter.
            Return Me.IsNull(Me.tableQCheckOut.CusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusIDNull()
            ' Convert.DBNull is the same object as DBNull.Value. Storing it is the only way to
            ' clear the column, since the typed setter accepts a String and not DBNull. If the
            ' column disallows nulls, the row rejects this with NoNullAllowedException.
            Me(Me.tableQCheckOut.CusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusNameNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.CusNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusNameNull()
            Me(Me.tableQCheckOut.CusNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableQCheckOut.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableQCheckOut.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassportNoNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.PassportNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassportNoNull()
            Me(Me.tableQCheckOut.PassportNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCardNoNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.CardNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCardNoNull()
            Me(Me.tableQCheckOut.CardNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckInDateNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.CheckInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckInDateNull()
            Me(Me.tableQCheckOut.CheckInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckOutDateNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.CheckOutDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckOutDateNull()
            Me(Me.tableQCheckOut.CheckOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStayingNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.StayingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStayingNull()
            ' Clearing Staying leaves charges and Total as they were. Clearing one column never
            ' changes another.
            Me(Me.tableQCheckOut.StayingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschargesNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.chargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchargesNull()
            Me(Me.tableQCheckOut.chargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomTypeNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.RoomTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomTypeNull()
            Me(Me.tableQCheckOut.RoomTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.RoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomNoNull()
            Me(Me.tableQCheckOut.RoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFloorNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.FloorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFloorNull()
            Me(Me.tableQCheckOut.FloorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tableQCheckOut.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            ' Clearing Total does not clear the values it might have been worked out from. Each
            ' column is cleared only by its own helper.
            Me(Me.tableQCheckOut.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusernameNull() As Boolean
            Return Me.IsNull(Me.tableQCheckOut.usernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusernameNull()
            Me(Me.tableQCheckOut.usernameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QFreeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table for this row. Every accessor and null helper below looks up its
        ''' column through it.
        ''' </summary>
        Private tableQFree As QFreeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table can only be read
            ' after this call.
            MyBase.New(rb)
            ' The cast expects the builder's table to be a QFreeDataTable and throws
            ' InvalidCastException otherwise. The constructor is Friend and needs a
            ' DataRowBuilder, so code outside this assembly cannot create the row directly.
            Me.tableQFree = CType(Me.Table,QFreeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    ' ID is an Integer, so an empty cell cannot be returned as a value and is
                    ' reported as StrongTypingException. IsIDNull tells the two cases apart
                    ' beforehand.
                    Return CType(Me(Me.tableQFree.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'QFree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFree.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQFree.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'QFree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFree.RoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomType() As String
            Get
                Try 
                    Return CType(Me(Me.tableQFree.RoomTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomType' in table 'QFree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFree.RoomTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Floor() As String
            Get
                Try 
                    ' Floor is text here as well, so ordering by it is by characters, not by
                    ' number.
                    Return CType(Me(Me.tableQFree.FloorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Floor' in table 'QFree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFree.FloorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As String
            Get
                Try 
                    ' UnitPrice is text, so it must be parsed before any arithmetic. An empty cell
                    ' throws here rather than returning an empty string.
                    Return CType(Me(Me.tableQFree.UnitPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'QFree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFree.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            ' This check does not throw, unlike the ID getter, so use it first on rows where ID
            ' may be missing.
            Return Me.IsNull(Me.tableQFree.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            ' If the ID column disallows nulls, this assignment throws NoNullAllowedException
            ' instead of clearing it.
            Me(Me.tableQFree.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableQFree.RoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomNoNull()
            Me(Me.tableQFree.RoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomTypeNull() As Boolean
            Return Me.IsNull(Me.tableQFree.RoomTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomTypeNull()
            Me(Me.tableQFree.RoomTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFloorNull() As Boolean
            Return Me.IsNull(Me.tableQFree.FloorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFloorNull()
            Me(Me.tableQFree.FloorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableQFree.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tableQFree.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QRBookingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table for this row. Every accessor and null helper below looks up its
        ''' column through it.
        ''' </summary>
        Private tableQRBooking As QRBookingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast fails with InvalidCastException unless the row belongs to a
            ' QRBookingDataTable. The field it sets is what every accessor below reads.
            Me.tableQRBooking = CType(Me.Table,QRBookingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    ' An empty ID cell throws StrongTypingException here. Test IsIDNull first when
                    ' the booking query may return rows without an ID.
                    Return CType(Me(Me.tableQRBooking.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'QRBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRBooking.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQRBooking.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'QRBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRBooking.RoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomType() As String
            Get
                Try 
                    Return CType(Me(Me.tableQRBooking.RoomTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomType' in table 'QRBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRBooking.RoomTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Floor() As String
            Get
                Try 
                    ' Floor is text here too, so "10" sorts before "2".
                    Return CType(Me(Me.tableQRBooking.FloorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Floor' in table 'QRBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRBooking.FloorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As String
            Get
                Try 
                    ' UnitPrice is text and must be parsed before it is used as a number.
                    Return CType(Me(Me.tableQRBooking.UnitPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'QRBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRBooking.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            ' This check does not throw on an empty cell, unlike the ID getter.
            Return Me.IsNull(Me.tableQRBooking.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableQRBooking.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableQRBooking.RoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomNoNull()
            Me(Me.tableQRBooking.RoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomTypeNull() As Boolean
            Return Me.IsNull(Me.tableQRBooking.RoomTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomTypeNull()
            Me(Me.tableQRBooking.RoomTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFloorNull() As Boolean
            Return Me.IsNull(Me.tableQRBooking.FloorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFloorNull()
            Me(Me.tableQRBooking.FloorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableQRBooking.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tableQRBooking.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QRoomRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast fails with InvalidCastException unless the row belongs to a
            ' QRoomDataTable. The field it sets is what every accessor below reads.
            Me.tableQRoom = CType(Me.Table,QRoomDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    ' An empty ID cell throws StrongTypingException here. Only the getter wraps
                    ' this case, and the setter stores whatever Integer it is given.
                    Return CType(Me(Me.tableQRoom.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'QRoom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRoom.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    ' An empty RoomNo cell throws StrongTypingException rather than returning
                    ' zero, so a zero room number read here is a stored value.
                    Return CType(Me(Me.tableQRoom.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'QRoom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQRoom.RoomNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
