Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblBookingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountperdayNull() As Boolean
            ' True only when the column holds DBNull. Check this before reading the typed value of
            ' amountperday from this row.
            Return Me.IsNull(Me.tableTblBooking.amountperdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountperdayNull()
            ' Convert.DBNull is DBNull.Value. Only this one column is emptied, and the row stays
            ' in its table. IsamountperdayNull returns True until a value is written again.
            Me(Me.tableTblBooking.amountperdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroomamountNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.roomamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroomamountNull()
            ' Only roomamount is emptied. The other columns of the row keep their values.
            Me(Me.tableTblBooking.roomamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusernameNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.usernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusernameNull()
            ' After this call IsusernameNull returns True until a username is written again.
            Me(Me.tableTblBooking.usernameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblChangeRoomRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblChangeRoom As TblChangeRoomDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor in this class reads its column through this cached table. If the
            ' builder attaches the row to a table that is not a TblChangeRoomDataTable, CType
            ' throws InvalidCastException here and the row is never created. The constructor is
            ' Friend, so code outside the assembly gets rows from the table instead of calling
            ' New.
            Me.tableTblChangeRoom = CType(Me.Table,TblChangeRoomDataTable)
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors. A
        ''' StrongTypingException thrown inside them shows up at the calling line rather than here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusID() As Integer
            Get
                Try 
                    ' CusID is an Integer in this table but a String in TblCheckIn and
                    ' TblCheckOut. Values copied between these rows need an explicit conversion in
                    ' one direction or the other.
                    Return CType(Me(Me.tableTblChangeRoom.CusIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Reading a column that holds DBNull makes the cast throw
                    ' InvalidCastException. It is rethrown here as StrongTypingException with the
                    ' original as the inner exception. Call IsCusIDNull first whenever the column
                    ' may be empty. Every InvalidCastException from this cast gets the same
                    ' message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusID' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Integer stores 0, not DBNull, so IsCusIDNull reports
                ' False afterwards. SetCusIDNull is the way to empty the column.
                Me(Me.tableTblChangeRoom.CusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.CheckInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckInDate' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date can never carry DBNull. Assigning Nothing stores the default Date value,
                ' and IsCheckInDateNull then returns False. Use SetCheckInDateNull to empty the
                ' column.
                Me(Me.tableTblChangeRoom.CheckInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChangeRoomDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.ChangeRoomDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeRoomDate' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblChangeRoom.ChangeRoomDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.CheckOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOutDate' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblChangeRoom.CheckOutDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OldRoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.OldRoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldRoomNo' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblChangeRoom.OldRoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.UnitPriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblChangeRoom.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                ' The UnitPrice setter writes only its own column. Amount is stored as given and
                ' is not recomputed here when UnitPrice changes.
                Me(Me.tableTblChangeRoom.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewRoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblChangeRoom.NewRoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewRoomNo' in table 'TblChangeRoom' is DBNull.", e)
                End Try
            End Get
            Set
                ' OldRoomNo and NewRoomNo are independent columns. Setting one does not touch the
                ' other, and neither setter checks whether the two numbers differ.
                Me(Me.tableTblChangeRoom.NewRoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusIDNull() As Boolean
            ' Test this before reading CusID. When it returns True, the CusID getter throws
            ' StrongTypingException.
            Return Me.IsNull(Me.tableTblChangeRoom.CusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusIDNull()
            ' From here on the CusID getter throws until a new value is assigned through the
            ' setter.
            Me(Me.tableTblChangeRoom.CusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckInDateNull() As Boolean
            Return Me.IsNull(Me.tableTblChangeRoom.CheckInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckInDateNull()
            Me(Me.tableTblChangeRoom.CheckInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChangeRoomDateNull() As Boolean
            ' ChangeRoomDate may be empty independently of CheckInDate and CheckOutDate. Each date
            ' has its own null test, and each must be checked before its own getter is read.
            Return Me.IsNull(Me.tableTblChangeRoom.ChangeRoomDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChangeRoomDateNull()
            Me(Me.tableTblChangeRoom.ChangeRoomDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckOutDateNull() As Boolean
            Return Me.IsNull(Me.tableTblChangeRoom.CheckOutDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckOutDateNull()
            Me(Me.tableTblChangeRoom.CheckOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOldRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableTblChangeRoom.OldRoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOldRoomNoNull()
            Me(Me.tableTblChangeRoom.OldRoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            ' Test this before reading UnitPrice. When it returns True, the UnitPrice getter
            ' throws StrongTypingException.
            Return Me.IsNull(Me.tableTblChangeRoom.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tableTblChangeRoom.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            ' Test this before reading Amount. An empty Amount is DBNull, which is not the same as
            ' an Amount of 0.
            Return Me.IsNull(Me.tableTblChangeRoom.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableTblChangeRoom.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableTblChangeRoom.NewRoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewRoomNoNull()
            Me(Me.tableTblChangeRoom.NewRoomNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblCheckInRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblCheckIn As TblCheckInDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor in this class reads its column through this cached table. The cast
            ' fails with InvalidCastException if the builder attaches the row to a table of
            ' another type.
            Me.tableTblCheckIn = CType(Me.Table,TblCheckInDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckInNo() As Integer
            Get
                ' This getter has no Try block, and this class has no IsCheckInNoNull or
                ' SetCheckInNoNull. If the column holds DBNull, the read fails with a plain
                ' InvalidCastException, not a StrongTypingException, so a handler that only
                ' catches StrongTypingException will miss it.
                Return CType(Me(Me.tableTblCheckIn.CheckInNoColumn),Integer)
            End Get
            Set
                Me(Me.tableTblCheckIn.CheckInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.CheckInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckInDate' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.CheckInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.CheckOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOutDate' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.CheckOutDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusID() As String
            Get
                Try 
                    ' CType to String also throws InvalidCastException when the column holds
                    ' DBNull. An empty string column is therefore reported the same way as an
                    ' empty Integer or Date column. Check IsCusIDNull before reading.
                    Return CType(Me(Me.tableTblCheckIn.CusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusID' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.CusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.RoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prepaid() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.PrepaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prepaid' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.PrepaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timepre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.timepreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timepre' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.timepreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extracharges() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.extrachargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extracharges' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.extrachargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.discountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discount' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amountperday() As String
            Get
                Try 
                    ' Prepaid, timepre, extracharges, discount, amountperday and roomamount are
                    ' all String properties in this row. Any arithmetic on them has to parse the
                    ' text first, and a result has to be turned back into text before it is
                    ' stored. The price columns of TblChangeRoom are Integer instead.
                    Return CType(Me(Me.tableTblCheckIn.amountperdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amountperday' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.amountperdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roomamount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.roomamountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roomamount' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.roomamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckIn.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'TblCheckIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckIn.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckInDateNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.CheckInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckInDateNull()
            Me(Me.tableTblCheckIn.CheckInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckOutDateNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.CheckOutDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckOutDateNull()
            Me(Me.tableTblCheckIn.CheckOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusIDNull() As Boolean
            ' Test this before reading CusID. When it returns True, the String getter throws
            ' StrongTypingException rather than returning Nothing.
            Return Me.IsNull(Me.tableTblCheckIn.CusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusIDNull()
            Me(Me.tableTblCheckIn.CusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.RoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomNoNull()
            Me(Me.tableTblCheckIn.RoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrepaidNull() As Boolean
            ' Prepaid is text. An empty Prepaid is DBNull, so this test is needed before parsing
            ' the value as a number.
            Return Me.IsNull(Me.tableTblCheckIn.PrepaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrepaidNull()
            Me(Me.tableTblCheckIn.PrepaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimepreNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.timepreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimepreNull()
            Me(Me.tableTblCheckIn.timepreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsextrachargesNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.extrachargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetextrachargesNull()
            Me(Me.tableTblCheckIn.extrachargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscountNull() As Boolean
            ' discount is text. This test tells an unset discount (DBNull) apart from a stored
            ' value.
            Return Me.IsNull(Me.tableTblCheckIn.discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscountNull()
            Me(Me.tableTblCheckIn.discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountperdayNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.amountperdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountperdayNull()
            Me(Me.tableTblCheckIn.amountperdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroomamountNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.roomamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroomamountNull()
            Me(Me.tableTblCheckIn.roomamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusernameNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckIn.usernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusernameNull()
            Me(Me.tableTblCheckIn.usernameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblCheckOutRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor in this class reads its column through this cached table. The cast
            ' fails with InvalidCastException if the builder attaches the row to a table of
            ' another type.
            Me.tableTblCheckOut = CType(Me.Table,TblCheckOutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckOutNo() As Integer
            Get
                ' This getter has no Try block, and this class has no IsCheckOutNoNull or
                ' SetCheckOutNoNull. If the column holds DBNull, the read fails with a plain
                ' InvalidCastException, not a StrongTypingException.
                Return CType(Me(Me.tableTblCheckOut.CheckOutNoColumn),Integer)
            End Get
            Set
                Me(Me.tableTblCheckOut.CheckOutNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.CheckInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckInDate' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.CheckInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.CheckOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOutDate' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.CheckOutDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.CusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusID' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.CusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.RoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As String
            Get
                Try 
                    ' Total and charges are String properties, while Staying is an Integer. A
                    ' computed total has to be formatted as text before it is written here, and
                    ' parsed again when read back for arithmetic.
                    Return CType(Me(Me.tableTblCheckOut.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Staying() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.StayingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Staying' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                ' The CheckInDate and CheckOutDate setters write only their own column. Staying
                ' must therefore be written separately whenever either date changes, or the three
                ' values disagree.
                Me(Me.tableTblCheckOut.StayingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property charges() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.chargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'charges' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.chargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheckOut.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'TblCheckOut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheckOut.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckInDateNull() As Boolean
            ' Test this before reading CheckInDate. When it returns True, the getter throws
            ' StrongTypingException.
            Return Me.IsNull(Me.tableTblCheckOut.CheckInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckInDateNull()
            ' Emptying CheckInDate leaves Staying and Total unchanged. Those columns are written
            ' only through their own setters.
            Me(Me.tableTblCheckOut.CheckInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckOutDateNull() As Boolean
            ' Test this before reading CheckOutDate. When it returns True, the getter throws
            ' StrongTypingException.
            Return Me.IsNull(Me.tableTblCheckOut.CheckOutDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckOutDateNull()
            ' Emptying CheckOutDate leaves Staying, Total and charges unchanged.
            Me(Me.tableTblCheckOut.CheckOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
