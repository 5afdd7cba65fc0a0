Partial Public Class DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QBookingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QBookingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QBookingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QBookingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QCheckInRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QCheckInRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QCheckInRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QCheckInRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QCheckOutRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QCheckOutRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QCheckOutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QCheckOutRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QFreeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QFreeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QFreeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QFreeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QRBookingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QRBookingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QRBookingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QRBookingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QRoomRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QRoomRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QRoomRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QRoomRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblCheckIn_QueryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblCheckIn_QueryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblCheckIn_QueryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblCheckIn_QueryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class test1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As test1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As test1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As test1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub CountryCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As CountryCurrencyRowChangeEvent)
    
    Public Delegate Sub CustomerReportRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerReportRowChangeEvent)
    
    Public Delegate Sub QBookingRowChangeEventHandler(ByVal sender As Object, ByVal e As QBookingRowChangeEvent)
    
    Public Delegate Sub QCheckInRowChangeEventHandler(ByVal sender As Object, ByVal e As QCheckInRowChangeEvent)
    
    Public Delegate Sub QCheckOutRowChangeEventHandler(ByVal sender As Object, ByVal e As QCheckOutRowChangeEvent)
    
    Public Delegate Sub QFreeRowChangeEventHandler(ByVal sender As Object, ByVal e As QFreeRowChangeEvent)
    
    Public Delegate Sub QRBookingRowChangeEventHandler(ByVal sender As Object, ByVal e As QRBookingRowChangeEvent)
    
    Public Delegate Sub QRoomRowChangeEventHandler(ByVal sender As Object, ByVal e As QRoomRowChangeEvent)
    
    Public Delegate Sub TblBookingRowChangeEventHandler(ByVal sender As Object, ByVal e As TblBookingRowChangeEvent)
    
    Public Delegate Sub TblChangeRoomRowChangeEventHandler(ByVal sender As Object, ByVal e As TblChangeRoomRowChangeEvent)
    
    Public Delegate Sub TblCheckInRowChangeEventHandler(ByVal sender As Object, ByVal e As TblCheckInRowChangeEvent)
    
    Public Delegate Sub TblCheckIn_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As TblCheckIn_QueryRowChangeEvent)
    
    Public Delegate Sub TblCheckOutRowChangeEventHandler(ByVal sender As Object, ByVal e As TblCheckOutRowChangeEvent)
    
    Public Delegate Sub TblCusExpireRowChangeEventHandler(ByVal sender As Object, ByVal e As TblCusExpireRowChangeEvent)
    
    Public Delegate Sub TblCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As TblCustomerRowChangeEvent)
    
    Public Delegate Sub TblExpireRowChangeEventHandler(ByVal sender As Object, ByVal e As TblExpireRowChangeEvent)
    
    Public Delegate Sub TblRoomsRowChangeEventHandler(ByVal sender As Object, ByVal e As TblRoomsRowChangeEvent)
    
    Public Delegate Sub TblUserRowChangeEventHandler(ByVal sender As Object, ByVal e As TblUserRowChangeEvent)
    
    Public Delegate Sub chargesRowChangeEventHandler(ByVal sender As Object, ByVal e As chargesRowChangeEvent)
    
    Public Delegate Sub chargesoptionRowChangeEventHandler(ByVal sender As Object, ByVal e As chargesoptionRowChangeEvent)
    
    Public Delegate Sub checkoutchargesRowChangeEventHandler(ByVal sender As Object, ByVal e As checkoutchargesRowChangeEvent)
    
    Public Delegate Sub checkoutreportRowChangeEventHandler(ByVal sender As Object, ByVal e As checkoutreportRowChangeEvent)
    
    Public Delegate Sub firsttimeRowChangeEventHandler(ByVal sender As Object, ByVal e As firsttimeRowChangeEvent)
    
    Public Delegate Sub hotelnameRowChangeEventHandler(ByVal sender As Object, ByVal e As hotelnameRowChangeEvent)
    
    Public Delegate Sub otherchargesRowChangeEventHandler(ByVal sender As Object, ByVal e As otherchargesRowChangeEvent)
    
    Public Delegate Sub tblPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPriceRowChangeEvent)
    
    Public Delegate Sub test1RowChangeEventHandler(ByVal sender As Object, ByVal e As test1RowChangeEvent)
    
    Public Delegate Sub trackcheckoutRowChangeEventHandler(ByVal sender As Object, ByVal e As trackcheckoutRowChangeEvent)
    
End Class
