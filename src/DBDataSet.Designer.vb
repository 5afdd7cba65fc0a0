Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecharges As chargesDataTable
    
    Private tablechargesoption As chargesoptionDataTable
    
    Private tablecheckoutcharges As checkoutchargesDataTable
    
    Private tablecheckoutreport As checkoutreportDataTable
    
    Private tableCountryCurrency As CountryCurrencyDataTable
    
    Private tablefirsttime As firsttimeDataTable
    
    Private tablehotelname As hotelnameDataTable
    
    Private tableothercharges As otherchargesDataTable
    
    Private tableTblBooking As TblBookingDataTable
    
    Private tableTblChangeRoom As TblChangeRoomDataTable
    
    Private tableTblCheckIn As TblCheckInDataTable
    
    Private tableTblCheckOut As TblCheckOutDataTable
    
    Private tableTblCusExpire As TblCusExpireDataTable
    
    Private tableTblCustomer As TblCustomerDataTable
    
    Private tableTblExpire As TblExpireDataTable
    
    Private tabletblPrice As tblPriceDataTable
    
    Private tableTblRooms As TblRoomsDataTable
    
    Private tableTblUser As TblUserDataTable
    
    Private tabletrackcheckout As trackcheckoutDataTable
    
    Private tableCustomerReport As CustomerReportDataTable
    
    Private tableQBooking As QBookingDataTable
    
    Private tableQCheckIn As QCheckInDataTable
    
    Private tableQCheckOut As QCheckOutDataTable
    
    Private tableQFree As QFreeDataTable
    
    Private tableQRBooking As QRBookingDataTable
    
    Private tableQRoom As QRoomDataTable
    
    Private tableTblCheckIn_Query As TblCheckIn_QueryDataTable
    
    Private tabletest1 As test1DataTable
    
    Private relationtblPriceTblRooms As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("charges")) Is Nothing) Then
                MyBase.Tables.Add(New chargesDataTable(ds.Tables("charges")))
            End If
            If (Not (ds.Tables("chargesoption")) Is Nothing) Then
                MyBase.Tables.Add(New chargesoptionDataTable(ds.Tables("chargesoption")))
            End If
            If (Not (ds.Tables("checkoutcharges")) Is Nothing) Then
                MyBase.Tables.Add(New checkoutchargesDataTable(ds.Tables("checkoutcharges")))
            End If
            If (Not (ds.Tables("checkoutreport")) Is Nothing) Then
                MyBase.Tables.Add(New checkoutreportDataTable(ds.Tables("checkoutreport")))
            End If
            If (Not (ds.Tables("CountryCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New CountryCurrencyDataTable(ds.Tables("CountryCurrency")))
            End If
            If (Not (ds.Tables("firsttime")) Is Nothing) Then
                MyBase.Tables.Add(New firsttimeDataTable(ds.Tables("firsttime")))
            End If
            If (Not (ds.Tables("hotelname")) Is Nothing) Then
                MyBase.Tables.Add(New hotelnameDataTable(ds.Tables("hotelname")))
            End If
            If (Not (ds.Tables("othercharges")) Is Nothing) Then
                MyBase.Tables.Add(New otherchargesDataTable(ds.Tables("othercharges")))
            End If
            If (Not (ds.Tables("TblBooking")) Is Nothing) Then
                MyBase.Tables.Add(New TblBookingDataTable(ds.Tables("TblBooking")))
            End If
            If (Not (ds.Tables("TblChangeRoom")) Is Nothing) Then
                MyBase.Tables.Add(New TblChangeRoomDataTable(ds.Tables("TblChangeRoom")))
            End If
            If (Not (ds.Tables("TblCheckIn")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckInDataTable(ds.Tables("TblCheckIn")))
            End If
            If (Not (ds.Tables("TblCheckOut")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckOutDataTable(ds.Tables("TblCheckOut")))
            End If
            If (Not (ds.Tables("TblCusExpire")) Is Nothing) Then
                MyBase.Tables.Add(New TblCusExpireDataTable(ds.Tables("TblCusExpire")))
            End If
            If (Not (ds.Tables("TblCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New TblCustomerDataTable(ds.Tables("TblCustomer")))
            End If
            If (Not (ds.Tables("TblExpire")) Is Nothing) Then
                MyBase.Tables.Add(New TblExpireDataTable(ds.Tables("TblExpire")))
            End If
            If (Not (ds.Tables("tblPrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblPriceDataTable(ds.Tables("tblPrice")))
            End If
            If (Not (ds.Tables("TblRooms")) Is Nothing) Then
                MyBase.Tables.Add(New TblRoomsDataTable(ds.Tables("TblRooms")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("trackcheckout")) Is Nothing) Then
                MyBase.Tables.Add(New trackcheckoutDataTable(ds.Tables("trackcheckout")))
            End If
            If (Not (ds.Tables("CustomerReport")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerReportDataTable(ds.Tables("CustomerReport")))
            End If
            If (Not (ds.Tables("QBooking")) Is Nothing) Then
                MyBase.Tables.Add(New QBookingDataTable(ds.Tables("QBooking")))
            End If
            If (Not (ds.Tables("QCheckIn")) Is Nothing) Then
                MyBase.Tables.Add(New QCheckInDataTable(ds.Tables("QCheckIn")))
            End If
            If (Not (ds.Tables("QCheckOut")) Is Nothing) Then
                MyBase.Tables.Add(New QCheckOutDataTable(ds.Tables("QCheckOut")))
            End If
            If (Not (ds.Tables("QFree")) Is Nothing) Then
                MyBase.Tables.Add(New QFreeDataTable(ds.Tables("QFree")))
            End If
            If (Not (ds.Tables("QRBooking")) Is Nothing) Then
                MyBase.Tables.Add(New QRBookingDataTable(ds.Tables("QRBooking")))
            End If
            If (Not (ds.Tables("QRoom")) Is Nothing) Then
                MyBase.Tables.Add(New QRoomDataTable(ds.Tables("QRoom")))
            End If
            If (Not (ds.Tables("TblCheckIn Query")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckIn_QueryDataTable(ds.Tables("TblCheckIn Query")))
            End If
            If (Not (ds.Tables("test1")) Is Nothing) Then
                MyBase.Tables.Add(New test1DataTable(ds.Tables("test1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property charges() As chargesDataTable
        Get
            Return Me.tablecharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chargesoption() As chargesoptionDataTable
        Get
            Return Me.tablechargesoption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property checkoutcharges() As checkoutchargesDataTable
        Get
            Return Me.tablecheckoutcharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property checkoutreport() As checkoutreportDataTable
        Get
            Return Me.tablecheckoutreport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CountryCurrency() As CountryCurrencyDataTable
        Get
            Return Me.tableCountryCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property firsttime() As firsttimeDataTable
        Get
            Return Me.tablefirsttime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hotelname() As hotelnameDataTable
        Get
            Return Me.tablehotelname
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property othercharges() As otherchargesDataTable
        Get
            Return Me.tableothercharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBooking() As TblBookingDataTable
        Get
            Return Me.tableTblBooking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblChangeRoom() As TblChangeRoomDataTable
        Get
            Return Me.tableTblChangeRoom
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCheckIn() As TblCheckInDataTable
        Get
            Return Me.tableTblCheckIn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCheckOut() As TblCheckOutDataTable
        Get
            Return Me.tableTblCheckOut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCusExpire() As TblCusExpireDataTable
        Get
            Return Me.tableTblCusExpire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCustomer() As TblCustomerDataTable
        Get
            Return Me.tableTblCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblExpire() As TblExpireDataTable
        Get
            Return Me.tableTblExpire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPrice() As tblPriceDataTable
        Get
            Return Me.tabletblPrice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblRooms() As TblRoomsDataTable
        Get
            Return Me.tableTblRooms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblUser() As TblUserDataTable
        Get
            Return Me.tableTblUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trackcheckout() As trackcheckoutDataTable
        Get
            Return Me.tabletrackcheckout
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerReport() As CustomerReportDataTable
        Get
            Return Me.tableCustomerReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QBooking() As QBookingDataTable
        Get
            Return Me.tableQBooking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QCheckIn() As QCheckInDataTable
        Get
            Return Me.tableQCheckIn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QCheckOut() As QCheckOutDataTable
        Get
            Return Me.tableQCheckOut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QFree() As QFreeDataTable
        Get
            Return Me.tableQFree
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QRBooking() As QRBookingDataTable
        Get
            Return Me.tableQRBooking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QRoom() As QRoomDataTable
        Get
            Return Me.tableQRoom
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCheckIn_Query() As TblCheckIn_QueryDataTable
        Get
            Return Me.tableTblCheckIn_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property test1() As test1DataTable
        Get
            Return Me.tabletest1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DBDataSet = CType(MyBase.Clone,DBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("charges")) Is Nothing) Then
                MyBase.Tables.Add(New chargesDataTable(ds.Tables("charges")))
            End If
            If (Not (ds.Tables("chargesoption")) Is Nothing) Then
                MyBase.Tables.Add(New chargesoptionDataTable(ds.Tables("chargesoption")))
            End If
            If (Not (ds.Tables("checkoutcharges")) Is Nothing) Then
                MyBase.Tables.Add(New checkoutchargesDataTable(ds.Tables("checkoutcharges")))
            End If
            If (Not (ds.Tables("checkoutreport")) Is Nothing) Then
                MyBase.Tables.Add(New checkoutreportDataTable(ds.Tables("checkoutreport")))
            End If
            If (Not (ds.Tables("CountryCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New CountryCurrencyDataTable(ds.Tables("CountryCurrency")))
            End If
            If (Not (ds.Tables("firsttime")) Is Nothing) Then
                MyBase.Tables.Add(New firsttimeDataTable(ds.Tables("firsttime")))
            End If
            If (Not (ds.Tables("hotelname")) Is Nothing) Then
                MyBase.Tables.Add(New hotelnameDataTable(ds.Tables("hotelname")))
            End If
            If (Not (ds.Tables("othercharges")) Is Nothing) Then
                MyBase.Tables.Add(New otherchargesDataTable(ds.Tables("othercharges")))
            End If
            If (Not (ds.Tables("TblBooking")) Is Nothing) Then
                MyBase.Tables.Add(New TblBookingDataTable(ds.Tables("TblBooking")))
            End If
            If (Not (ds.Tables("TblChangeRoom")) Is Nothing) Then
                MyBase.Tables.Add(New TblChangeRoomDataTable(ds.Tables("TblChangeRoom")))
            End If
            If (Not (ds.Tables("TblCheckIn")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckInDataTable(ds.Tables("TblCheckIn")))
            End If
            If (Not (ds.Tables("TblCheckOut")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckOutDataTable(ds.Tables("TblCheckOut")))
            End If
            If (Not (ds.Tables("TblCusExpire")) Is Nothing) Then
                MyBase.Tables.Add(New TblCusExpireDataTable(ds.Tables("TblCusExpire")))
            End If
            If (Not (ds.Tables("TblCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New TblCustomerDataTable(ds.Tables("TblCustomer")))
            End If
            If (Not (ds.Tables("TblExpire")) Is Nothing) Then
                MyBase.Tables.Add(New TblExpireDataTable(ds.Tables("TblExpire")))
            End If
            If (Not (ds.Tables("tblPrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblPriceDataTable(ds.Tables("tblPrice")))
            End If
            If (Not (ds.Tables("TblRooms")) Is Nothing) Then
                MyBase.Tables.Add(New TblRoomsDataTable(ds.Tables("TblRooms")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("trackcheckout")) Is Nothing) Then
                MyBase.Tables.Add(New trackcheckoutDataTable(ds.Tables("trackcheckout")))
            End If
            If (Not (ds.Tables("CustomerReport")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerReportDataTable(ds.Tables("CustomerReport")))
            End If
            If (Not (ds.Tables("QBooking")) Is Nothing) Then
                MyBase.Tables.Add(New QBookingDataTable(ds.Tables("QBooking")))
            End If
            If (Not (ds.Tables("QCheckIn")) Is Nothing) Then
                MyBase.Tables.Add(New QCheckInDataTable(ds.Tables("QCheckIn")))
            End If
            If (Not (ds.Tables("QCheckOut")) Is Nothing) Then
                MyBase.Tables.Add(New QCheckOutDataTable(ds.Tables("QCheckOut")))
            End If
            If (Not (ds.Tables("QFree")) Is Nothing) Then
                MyBase.Tables.Add(New QFreeDataTable(ds.Tables("QFree")))
            End If
            If (Not (ds.Tables("QRBooking")) Is Nothing) Then
                MyBase.Tables.Add(New QRBookingDataTable(ds.Tables("QRBooking")))
            End If
            If (Not (ds.Tables("QRoom")) Is Nothing) Then
                MyBase.Tables.Add(New QRoomDataTable(ds.Tables("QRoom")))
            End If
            If (Not (ds.Tables("TblCheckIn Query")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckIn_QueryDataTable(ds.Tables("TblCheckIn Query")))
            End If
            If (Not (ds.Tables("test1")) Is Nothing) Then
                MyBase.Tables.Add(New test1DataTable(ds.Tables("test1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
