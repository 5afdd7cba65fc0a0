Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CountryCurrencyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCurrencyNam() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountryCurrency.SubCurrencyNamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCurrencyNam' in table 'CountryCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountryCurrency.SubCurrencyNamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencySymbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountryCurrency.CurrencySymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencySymbol' in table 'CountryCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountryCurrency.CurrencySymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableCountryCurrency.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableCountryCurrency.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableCountryCurrency.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableCountryCurrency.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyNameNull() As Boolean
            Return Me.IsNull(Me.tableCountryCurrency.CurrencyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyNameNull()
            Me(Me.tableCountryCurrency.CurrencyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyNamNull() As Boolean
            Return Me.IsNull(Me.tableCountryCurrency.CurrencyNamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyNamNull()
            Me(Me.tableCountryCurrency.CurrencyNamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubCurrencyNamNull() As Boolean
            Return Me.IsNull(Me.tableCountryCurrency.SubCurrencyNamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubCurrencyNamNull()
            Me(Me.tableCountryCurrency.SubCurrencyNamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencySymbolNull() As Boolean
            Return Me.IsNull(Me.tableCountryCurrency.CurrencySymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencySymbolNull()
            Me(Me.tableCountryCurrency.CurrencySymbolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class firsttimeRow
        Inherits Global.System.Data.DataRow
        
        Private tablefirsttime As firsttimeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefirsttime = CType(Me.Table,firsttimeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property firsttime() As String
            Get
                Try 
                    Return CType(Me(Me.tablefirsttime.firsttimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firsttime' in table 'firsttime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefirsttime.firsttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfirsttimeNull() As Boolean
            Return Me.IsNull(Me.tablefirsttime.firsttimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfirsttimeNull()
            Me(Me.tablefirsttime.firsttimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class hotelnameRow
        Inherits Global.System.Data.DataRow
        
        Private tablehotelname As hotelnameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehotelname = CType(Me.Table,hotelnameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property street() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.streetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'street' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.streetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property country() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'country' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hotcurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.hotcurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hotcurrency' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.hotcurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property primarytaxname() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.primarytaxnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'primarytaxname' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.primarytaxnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property primarytaxpercantage() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.primarytaxpercantageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'primarytaxpercantage' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.primarytaxpercantageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property secondarytaxname() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.secondarytaxnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'secondarytaxname' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.secondarytaxnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property secondarytaxpercantage() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.secondarytaxpercantageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'secondarytaxpercantage' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.secondarytaxpercantageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enablesecondarytax() As String
            Get
                Try 
                    Return CType(Me(Me.tablehotelname.enablesecondarytaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enablesecondarytax' in table 'hotelname' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehotelname.enablesecondarytaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablehotelname.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstreetNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.streetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstreetNull()
            Me(Me.tablehotelname.streetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tablehotelname.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tablehotelname.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscountryNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcountryNull()
            Me(Me.tablehotelname.countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshotcurrencyNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.hotcurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethotcurrencyNull()
            Me(Me.tablehotelname.hotcurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprimarytaxnameNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.primarytaxnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprimarytaxnameNull()
            Me(Me.tablehotelname.primarytaxnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprimarytaxpercantageNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.primarytaxpercantageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprimarytaxpercantageNull()
            Me(Me.tablehotelname.primarytaxpercantageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssecondarytaxnameNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.secondarytaxnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsecondarytaxnameNull()
            Me(Me.tablehotelname.secondarytaxnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssecondarytaxpercantageNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.secondarytaxpercantageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsecondarytaxpercantageNull()
            Me(Me.tablehotelname.secondarytaxpercantageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenablesecondarytaxNull() As Boolean
            Return Me.IsNull(Me.tablehotelname.enablesecondarytaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenablesecondarytaxNull()
            Me(Me.tablehotelname.enablesecondarytaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class otherchargesRow
        Inherits Global.System.Data.DataRow
        
        Private tableothercharges As otherchargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableothercharges = CType(Me.Table,otherchargesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableothercharges.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableothercharges.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableothercharges.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'othercharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableothercharges.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableothercharges.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableothercharges.typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblBookingRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblBooking As TblBookingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblBooking = CType(Me.Table,TblBookingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTblBooking.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTblBooking.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookingDate' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.BookingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Staying() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.StayingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Staying' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.StayingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.CheckInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckInDate' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.CheckInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.CusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusID' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.CusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.RoomNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomNo' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.RoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prepaid() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.PrepaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prepaid' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.PrepaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extracharges() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.extrachargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extracharges' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.extrachargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.discountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discount' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amountperday() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.amountperdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amountperday' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.amountperdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roomamount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.roomamountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roomamount' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.roomamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBooking.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'TblBooking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBooking.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookingDateNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.BookingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookingDateNull()
            Me(Me.tableTblBooking.BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStayingNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.StayingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStayingNull()
            Me(Me.tableTblBooking.StayingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckInDateNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.CheckInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckInDateNull()
            Me(Me.tableTblBooking.CheckInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusIDNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.CusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusIDNull()
            Me(Me.tableTblBooking.CusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.RoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoomNoNull()
            Me(Me.tableTblBooking.RoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrepaidNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.PrepaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrepaidNull()
            Me(Me.tableTblBooking.PrepaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsextrachargesNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.extrachargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetextrachargesNull()
            Me(Me.tableTblBooking.extrachargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tableTblBooking.discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscountNull()
            Me(Me.tableTblBooking.discountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
