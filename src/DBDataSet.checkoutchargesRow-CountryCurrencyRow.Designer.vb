Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class checkoutchargesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheckoutcharges As checkoutchargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecheckoutcharges = CType(Me.Table,checkoutchargesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablecheckoutcharges.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablecheckoutcharges.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property custid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutcharges.custidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custid' in table 'checkoutcharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutcharges.custidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutcharges.amountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'checkoutcharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutcharges.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutcharges.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'checkoutcharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutcharges.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property checkoutid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutcharges.checkoutidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'checkoutid' in table 'checkoutcharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutcharges.checkoutidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustidNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutcharges.custidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustidNull()
            Me(Me.tablecheckoutcharges.custidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutcharges.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tablecheckoutcharges.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutcharges.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablecheckoutcharges.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscheckoutidNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutcharges.checkoutidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcheckoutidNull()
            Me(Me.tablecheckoutcharges.checkoutidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class checkoutreportRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheckoutreport As checkoutreportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecheckoutreport = CType(Me.Table,checkoutreportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property custname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.custnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custname' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.custnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property custid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.custidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custid' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.custidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property passportno() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.passportnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passportno' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.passportnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cardno() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.cardnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardno' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.cardnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property checkindate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.checkindateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'checkindate' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.checkindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property checkoutdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.checkoutdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'checkoutdate' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.checkoutdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roomtype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.roomtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roomtype' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.roomtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roomnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.roomnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roomnumber' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.roomnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property floor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.floorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'floor' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.floorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.amountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othercharge() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.otherchargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othercharge' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.otherchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.subtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subtotal' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.subtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property primarytax() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.primarytaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'primarytax' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.primarytaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property secondarytax() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.secondarytaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'secondarytax' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.secondarytaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.totalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property advancepaid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.advancepaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'advancepaid' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.advancepaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property remaining() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.remainingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remaining' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.remainingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paid' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stay() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheckoutreport.stayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stay' in table 'checkoutreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheckoutreport.stayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablecheckoutreport.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustnameNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.custnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustnameNull()
            Me(Me.tablecheckoutreport.custnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustidNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.custidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustidNull()
            Me(Me.tablecheckoutreport.custidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgenderNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.genderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgenderNull()
            Me(Me.tablecheckoutreport.genderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablecheckoutreport.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspassportnoNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.passportnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpassportnoNull()
            Me(Me.tablecheckoutreport.passportnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscardnoNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.cardnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcardnoNull()
            Me(Me.tablecheckoutreport.cardnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscheckindateNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.checkindateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcheckindateNull()
            Me(Me.tablecheckoutreport.checkindateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscheckoutdateNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.checkoutdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcheckoutdateNull()
            Me(Me.tablecheckoutreport.checkoutdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroomtypeNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.roomtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroomtypeNull()
            Me(Me.tablecheckoutreport.roomtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroomnumberNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.roomnumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroomnumberNull()
            Me(Me.tablecheckoutreport.roomnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfloorNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.floorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfloorNull()
            Me(Me.tablecheckoutreport.floorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tablecheckoutreport.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotherchargeNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.otherchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotherchargeNull()
            Me(Me.tablecheckoutreport.otherchargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubtotalNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.subtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubtotalNull()
            Me(Me.tablecheckoutreport.subtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprimarytaxNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.primarytaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprimarytaxNull()
            Me(Me.tablecheckoutreport.primarytaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssecondarytaxNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.secondarytaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsecondarytaxNull()
            Me(Me.tablecheckoutreport.secondarytaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tablecheckoutreport.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadvancepaidNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.advancepaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadvancepaidNull()
            Me(Me.tablecheckoutreport.advancepaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsremainingNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.remainingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetremainingNull()
            Me(Me.tablecheckoutreport.remainingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaidNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaidNull()
            Me(Me.tablecheckoutreport.paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstayNull() As Boolean
            Return Me.IsNull(Me.tablecheckoutreport.stayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstayNull()
            Me(Me.tablecheckoutreport.stayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CountryCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableCountryCurrency As CountryCurrencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCountryCurrency = CType(Me.Table,CountryCurrencyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCountryCurrency.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CountryCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountryCurrency.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountryCurrency.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'CountryCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountryCurrency.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountryCurrency.CurrencyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyName' in table 'CountryCurrency' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCountryCurrency.CurrencyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyNam() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountryCurrency.CurrencyNamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyNam' in table 'CountryCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountryCurrency.CurrencyNamColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
