Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecharges = CType(MyBase.Tables("charges"),chargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecharges) Is Nothing) Then
                Me.tablecharges.InitVars
            End If
        End If
        Me.tablechargesoption = CType(MyBase.Tables("chargesoption"),chargesoptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechargesoption) Is Nothing) Then
                Me.tablechargesoption.InitVars
            End If
        End If
        Me.tablecheckoutcharges = CType(MyBase.Tables("checkoutcharges"),checkoutchargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheckoutcharges) Is Nothing) Then
                Me.tablecheckoutcharges.InitVars
            End If
        End If
        Me.tablecheckoutreport = CType(MyBase.Tables("checkoutreport"),checkoutreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheckoutreport) Is Nothing) Then
                Me.tablecheckoutreport.InitVars
            End If
        End If
        Me.tableCountryCurrency = CType(MyBase.Tables("CountryCurrency"),CountryCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountryCurrency) Is Nothing) Then
                Me.tableCountryCurrency.InitVars
            End If
        End If
        Me.tablefirsttime = CType(MyBase.Tables("firsttime"),firsttimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefirsttime) Is Nothing) Then
                Me.tablefirsttime.InitVars
            End If
        End If
        Me.tablehotelname = CType(MyBase.Tables("hotelname"),hotelnameDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehotelname) Is Nothing) Then
                Me.tablehotelname.InitVars
            End If
        End If
        Me.tableothercharges = CType(MyBase.Tables("othercharges"),otherchargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableothercharges) Is Nothing) Then
                Me.tableothercharges.InitVars
            End If
        End If
        Me.tableTblBooking = CType(MyBase.Tables("TblBooking"),TblBookingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBooking) Is Nothing) Then
                Me.tableTblBooking.InitVars
            End If
        End If
        Me.tableTblChangeRoom = CType(MyBase.Tables("TblChangeRoom"),TblChangeRoomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblChangeRoom) Is Nothing) Then
                Me.tableTblChangeRoom.InitVars
            End If
        End If
        Me.tableTblCheckIn = CType(MyBase.Tables("TblCheckIn"),TblCheckInDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCheckIn) Is Nothing) Then
                Me.tableTblCheckIn.InitVars
            End If
        End If
        Me.tableTblCheckOut = CType(MyBase.Tables("TblCheckOut"),TblCheckOutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCheckOut) Is Nothing) Then
                Me.tableTblCheckOut.InitVars
            End If
        End If
        Me.tableTblCusExpire = CType(MyBase.Tables("TblCusExpire"),TblCusExpireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCusExpire) Is Nothing) Then
                Me.tableTblCusExpire.InitVars
            End If
        End If
        Me.tableTblCustomer = CType(MyBase.Tables("TblCustomer"),TblCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCustomer) Is Nothing) Then
                Me.tableTblCustomer.InitVars
            End If
        End If
        Me.tableTblExpire = CType(MyBase.Tables("TblExpire"),TblExpireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblExpire) Is Nothing) Then
                Me.tableTblExpire.InitVars
            End If
        End If
        Me.tabletblPrice = CType(MyBase.Tables("tblPrice"),tblPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPrice) Is Nothing) Then
                Me.tabletblPrice.InitVars
            End If
        End If
        Me.tableTblRooms = CType(MyBase.Tables("TblRooms"),TblRoomsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblRooms) Is Nothing) Then
                Me.tableTblRooms.InitVars
            End If
        End If
        Me.tableTblUser = CType(MyBase.Tables("TblUser"),TblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblUser) Is Nothing) Then
                Me.tableTblUser.InitVars
            End If
        End If
        Me.tabletrackcheckout = CType(MyBase.Tables("trackcheckout"),trackcheckoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrackcheckout) Is Nothing) Then
                Me.tabletrackcheckout.InitVars
            End If
        End If
        Me.tableCustomerReport = CType(MyBase.Tables("CustomerReport"),CustomerReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerReport) Is Nothing) Then
                Me.tableCustomerReport.InitVars
            End If
        End If
        Me.tableQBooking = CType(MyBase.Tables("QBooking"),QBookingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQBooking) Is Nothing) Then
                Me.tableQBooking.InitVars
            End If
        End If
        Me.tableQCheckIn = CType(MyBase.Tables("QCheckIn"),QCheckInDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQCheckIn) Is Nothing) Then
                Me.tableQCheckIn.InitVars
            End If
        End If
        Me.tableQCheckOut = CType(MyBase.Tables("QCheckOut"),QCheckOutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQCheckOut) Is Nothing) Then
                Me.tableQCheckOut.InitVars
            End If
        End If
        Me.tableQFree = CType(MyBase.Tables("QFree"),QFreeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQFree) Is Nothing) Then
                Me.tableQFree.InitVars
            End If
        End If
        Me.tableQRBooking = CType(MyBase.Tables("QRBooking"),QRBookingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQRBooking) Is Nothing) Then
                Me.tableQRBooking.InitVars
            End If
        End If
        Me.tableQRoom = CType(MyBase.Tables("QRoom"),QRoomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQRoom) Is Nothing) Then
                Me.tableQRoom.InitVars
            End If
        End If
        Me.tableTblCheckIn_Query = CType(MyBase.Tables("TblCheckIn Query"),TblCheckIn_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCheckIn_Query) Is Nothing) Then
                Me.tableTblCheckIn_Query.InitVars
            End If
        End If
        Me.tabletest1 = CType(MyBase.Tables("test1"),test1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletest1) Is Nothing) Then
                Me.tabletest1.InitVars
            End If
        End If
        Me.relationtblPriceTblRooms = Me.Relations("tblPriceTblRooms")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecharges = New chargesDataTable()
        MyBase.Tables.Add(Me.tablecharges)
        Me.tablechargesoption = New chargesoptionDataTable()
        MyBase.Tables.Add(Me.tablechargesoption)
        Me.tablecheckoutcharges = New checkoutchargesDataTable()
        MyBase.Tables.Add(Me.tablecheckoutcharges)
        Me.tablecheckoutreport = New checkoutreportDataTable()
        MyBase.Tables.Add(Me.tablecheckoutreport)
        Me.tableCountryCurrency = New CountryCurrencyDataTable()
        MyBase.Tables.Add(Me.tableCountryCurrency)
        Me.tablefirsttime = New firsttimeDataTable()
        MyBase.Tables.Add(Me.tablefirsttime)
        Me.tablehotelname = New hotelnameDataTable()
        MyBase.Tables.Add(Me.tablehotelname)
        Me.tableothercharges = New otherchargesDataTable()
        MyBase.Tables.Add(Me.tableothercharges)
        Me.tableTblBooking = New TblBookingDataTable()
        MyBase.Tables.Add(Me.tableTblBooking)
        Me.tableTblChangeRoom = New TblChangeRoomDataTable()
        MyBase.Tables.Add(Me.tableTblChangeRoom)
        Me.tableTblCheckIn = New TblCheckInDataTable()
        MyBase.Tables.Add(Me.tableTblCheckIn)
        Me.tableTblCheckOut = New TblCheckOutDataTable()
        MyBase.Tables.Add(Me.tableTblCheckOut)
        Me.tableTblCusExpire = New TblCusExpireDataTable()
        MyBase.Tables.Add(Me.tableTblCusExpire)
        Me.tableTblCustomer = New TblCustomerDataTable()
        MyBase.Tables.Add(Me.tableTblCustomer)
        Me.tableTblExpire = New TblExpireDataTable()
        MyBase.Tables.Add(Me.tableTblExpire)
        Me.tabletblPrice = New tblPriceDataTable()
        MyBase.Tables.Add(Me.tabletblPrice)
        Me.tableTblRooms = New TblRoomsDataTable()
        MyBase.Tables.Add(Me.tableTblRooms)
        Me.tableTblUser = New TblUserDataTable()
        MyBase.Tables.Add(Me.tableTblUser)
        Me.tabletrackcheckout = New trackcheckoutDataTable()
        MyBase.Tables.Add(Me.tabletrackcheckout)
        Me.tableCustomerReport = New CustomerReportDataTable()
        MyBase.Tables.Add(Me.tableCustomerReport)
        Me.tableQBooking = New QBookingDataTable()
        MyBase.Tables.Add(Me.tableQBooking)
        Me.tableQCheckIn = New QCheckInDataTable()
        MyBase.Tables.Add(Me.tableQCheckIn)
        Me.tableQCheckOut = New QCheckOutDataTable()
        MyBase.Tables.Add(Me.tableQCheckOut)
        Me.tableQFree = New QFreeDataTable()
        MyBase.Tables.Add(Me.tableQFree)
        Me.tableQRBooking = New QRBookingDataTable()
        MyBase.Tables.Add(Me.tableQRBooking)
        Me.tableQRoom = New QRoomDataTable()
        MyBase.Tables.Add(Me.tableQRoom)
        Me.tableTblCheckIn_Query = New TblCheckIn_QueryDataTable()
        MyBase.Tables.Add(Me.tableTblCheckIn_Query)
        Me.tabletest1 = New test1DataTable()
        MyBase.Tables.Add(Me.tabletest1)
        Me.relationtblPriceTblRooms = New Global.System.Data.DataRelation("tblPriceTblRooms", New Global.System.Data.DataColumn() {Me.tabletblPrice.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTblRooms.PIDColumn}, false)
        Me.Relations.Add(Me.relationtblPriceTblRooms)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializechargesoption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecheckoutcharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecheckoutreport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCountryCurrency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefirsttime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializehotelname() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeothercharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblBooking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblChangeRoom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCheckIn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCheckOut() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCusExpire() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblExpire() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblRooms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrackcheckout() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQBooking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQCheckIn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQCheckOut() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQFree() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQRBooking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQRoom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCheckIn_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetest1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DBDataSet = New DBDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class chargesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columncusid As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "charges"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cusidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncusid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As chargesRow
            Get
                Return CType(Me.Rows(index),chargesRow)
            End Get
        End Property
        
        Public Event chargesRowChanging As chargesRowChangeEventHandler
        
        Public Event chargesRowChanged As chargesRowChangeEventHandler
        
        Public Event chargesRowDeleting As chargesRowChangeEventHandler
        
        Public Event chargesRowDeleted As chargesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddchargesRow(ByVal row As chargesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddchargesRow(ByVal cusid As String, ByVal amount As String, ByVal type As String, ByVal status As String) As chargesRow
            Dim rowchargesRow As chargesRow = CType(Me.NewRow,chargesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cusid, amount, type, status}
            rowchargesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowchargesRow)
            Return rowchargesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As chargesRow
            Return CType(Me.Rows.Find(New Object() {ID}),chargesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chargesDataTable = CType(MyBase.Clone,chargesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chargesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columncusid = MyBase.Columns("cusid")
            Me.columnamount = MyBase.Columns("amount")
            Me.columntype = MyBase.Columns("type")
            Me.columnstatus = MyBase.Columns("status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncusid = New Global.System.Data.DataColumn("cusid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusid)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columncusid.MaxLength = 50
            Me.columnamount.MaxLength = 50
            Me.columntype.MaxLength = 50
            Me.columnstatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewchargesRow() As chargesRow
            Return CType(Me.NewRow,chargesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chargesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chargesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent chargesRowChanged(Me, New chargesRowChangeEvent(CType(e.Row,chargesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent chargesRowChanging(Me, New chargesRowChangeEvent(CType(e.Row,chargesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent chargesRowDeleted(Me, New chargesRowChangeEvent(CType(e.Row,chargesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent chargesRowDeleting(Me, New chargesRowChangeEvent(CType(e.Row,chargesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovechargesRow(ByVal row As chargesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
