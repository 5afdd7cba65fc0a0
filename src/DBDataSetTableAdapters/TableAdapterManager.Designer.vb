Option Strict Off
Option Explicit On

Namespace DBDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesign"& _ 
        "er, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _chargesTableAdapter As chargesTableAdapter
        
        Private _chargesoptionTableAdapter As chargesoptionTableAdapter
        
        Private _checkoutchargesTableAdapter As checkoutchargesTableAdapter
        
        Private _checkoutreportTableAdapter As checkoutreportTableAdapter
        
        Private _countryCurrencyTableAdapter As CountryCurrencyTableAdapter
        
        Private _firsttimeTableAdapter As firsttimeTableAdapter
        
        Private _hotelnameTableAdapter As hotelnameTableAdapter
        
        Private _otherchargesTableAdapter As otherchargesTableAdapter
        
        Private _tblBookingTableAdapter As TblBookingTableAdapter
        
        Private _tblChangeRoomTableAdapter As TblChangeRoomTableAdapter
        
        Private _tblCheckInTableAdapter As TblCheckInTableAdapter
        
        Private _tblCheckOutTableAdapter As TblCheckOutTableAdapter
        
        Private _tblCusExpireTableAdapter As TblCusExpireTableAdapter
        
        Private _tblCustomerTableAdapter As TblCustomerTableAdapter
        
        Private _tblExpireTableAdapter As TblExpireTableAdapter
        
        Private _tblPriceTableAdapter As tblPriceTableAdapter
        
        Private _tblRoomsTableAdapter As TblRoomsTableAdapter
        
        Private _tblUserTableAdapter As TblUserTableAdapter
        
        Private _trackcheckoutTableAdapter As trackcheckoutTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property chargesTableAdapter() As chargesTableAdapter
            Get
                Return Me._chargesTableAdapter
            End Get
            Set
                If ((Not (Me._chargesTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._chargesTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._chargesTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property chargesoptionTableAdapter() As chargesoptionTableAdapter
            Get
                Return Me._chargesoptionTableAdapter
            End Get
            Set
                If ((Not (Me._chargesoptionTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._chargesoptionTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._chargesoptionTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property checkoutchargesTableAdapter() As checkoutchargesTableAdapter
            Get
                Return Me._checkoutchargesTableAdapter
            End Get
            Set
                If ((Not (Me._checkoutchargesTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._checkoutchargesTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._checkoutchargesTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property checkoutreportTableAdapter() As checkoutreportTableAdapter
            Get
                Return Me._checkoutreportTableAdapter
            End Get
            Set
                If ((Not (Me._checkoutreportTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._checkoutreportTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._checkoutreportTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CountryCurrencyTableAdapter() As CountryCurrencyTableAdapter
            Get
                Return Me._countryCurrencyTableAdapter
            End Get
            Set
                If ((Not (Me._countryCurrencyTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._countryCurrencyTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._countryCurrencyTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property firsttimeTableAdapter() As firsttimeTableAdapter
            Get
                Return Me._firsttimeTableAdapter
            End Get
            Set
                If ((Not (Me._firsttimeTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._firsttimeTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._firsttimeTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property hotelnameTableAdapter() As hotelnameTableAdapter
            Get
                Return Me._hotelnameTableAdapter
            End Get
            Set
                If ((Not (Me._hotelnameTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._hotelnameTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._hotelnameTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property otherchargesTableAdapter() As otherchargesTableAdapter
            Get
                Return Me._otherchargesTableAdapter
            End Get
            Set
                If ((Not (Me._otherchargesTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._otherchargesTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._otherchargesTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblBookingTableAdapter() As TblBookingTableAdapter
            Get
                Return Me._tblBookingTableAdapter
            End Get
            Set
                If ((Not (Me._tblBookingTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblBookingTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblBookingTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblChangeRoomTableAdapter() As TblChangeRoomTableAdapter
            Get
                Return Me._tblChangeRoomTableAdapter
            End Get
            Set
                If ((Not (Me._tblChangeRoomTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblChangeRoomTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblChangeRoomTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblCheckInTableAdapter() As TblCheckInTableAdapter
            Get
                Return Me._tblCheckInTableAdapter
            End Get
            Set
                If ((Not (Me._tblCheckInTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblCheckInTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblCheckInTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblCheckOutTableAdapter() As TblCheckOutTableAdapter
            Get
                Return Me._tblCheckOutTableAdapter
            End Get
            Set
                If ((Not (Me._tblCheckOutTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblCheckOutTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblCheckOutTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblCusExpireTableAdapter() As TblCusExpireTableAdapter
            Get
                Return Me._tblCusExpireTableAdapter
            End Get
            Set
                If ((Not (Me._tblCusExpireTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblCusExpireTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblCusExpireTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblCustomerTableAdapter() As TblCustomerTableAdapter
            Get
                Return Me._tblCustomerTableAdapter
            End Get
            Set
                If ((Not (Me._tblCustomerTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblCustomerTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblCustomerTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblExpireTableAdapter() As TblExpireTableAdapter
            Get
                Return Me._tblExpireTableAdapter
            End Get
            Set
                If ((Not (Me._tblExpireTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblExpireTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblExpireTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tblPriceTableAdapter() As tblPriceTableAdapter
            Get
                Return Me._tblPriceTableAdapter
            End Get
            Set
                If ((Not (Me._tblPriceTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblPriceTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblPriceTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblRoomsTableAdapter() As TblRoomsTableAdapter
            Get
                Return Me._tblRoomsTableAdapter
            End Get
            Set
                If ((Not (Me._tblRoomsTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblRoomsTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblRoomsTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TblUserTableAdapter() As TblUserTableAdapter
            Get
                Return Me._tblUserTableAdapter
            End Get
            Set
                If ((Not (Me._tblUserTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._tblUserTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._tblUserTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property trackcheckoutTableAdapter() As trackcheckoutTableAdapter
            Get
                Return Me._trackcheckoutTableAdapter
            End Get
            Set
                If ((Not (Me._trackcheckoutTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._trackcheckoutTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._trackcheckoutTableAdapter = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._chargesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chargesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chargesTableAdapter.Connection
                End If
                If ((Not (Me._chargesoptionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chargesoptionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chargesoptionTableAdapter.Connection
                End If
                If ((Not (Me._checkoutchargesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._checkoutchargesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._checkoutchargesTableAdapter.Connection
                End If
                If ((Not (Me._checkoutreportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._checkoutreportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._checkoutreportTableAdapter.Connection
                End If
                If ((Not (Me._countryCurrencyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._countryCurrencyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._countryCurrencyTableAdapter.Connection
                End If
                If ((Not (Me._firsttimeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._firsttimeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._firsttimeTableAdapter.Connection
                End If
                If ((Not (Me._hotelnameTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hotelnameTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hotelnameTableAdapter.Connection
                End If
                If ((Not (Me._otherchargesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._otherchargesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._otherchargesTableAdapter.Connection
                End If
                If ((Not (Me._tblBookingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblBookingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblBookingTableAdapter.Connection
                End If
                If ((Not (Me._tblChangeRoomTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblChangeRoomTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblChangeRoomTableAdapter.Connection
                End If
                If ((Not (Me._tblCheckInTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblCheckInTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblCheckInTableAdapter.Connection
                End If
                If ((Not (Me._tblCheckOutTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblCheckOutTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblCheckOutTableAdapter.Connection
                End If
                If ((Not (Me._tblCusExpireTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblCusExpireTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblCusExpireTableAdapter.Connection
                End If
                If ((Not (Me._tblCustomerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblCustomerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblCustomerTableAdapter.Connection
                End If
                If ((Not (Me._tblExpireTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblExpireTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblExpireTableAdapter.Connection
                End If
                If ((Not (Me._tblPriceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblPriceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblPriceTableAdapter.Connection
                End If
                If ((Not (Me._tblRoomsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblRoomsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblRoomsTableAdapter.Connection
                End If
                If ((Not (Me._tblUserTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblUserTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblUserTableAdapter.Connection
                End If
                If ((Not (Me._trackcheckoutTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trackcheckoutTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trackcheckoutTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._chargesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chargesoptionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._checkoutchargesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._checkoutreportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._countryCurrencyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._firsttimeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hotelnameTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._otherchargesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblBookingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblChangeRoomTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblCheckInTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblCheckOutTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblCusExpireTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblCustomerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblExpireTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblPriceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblRoomsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblUserTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trackcheckoutTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As DBDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblPriceTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblPrice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblPriceTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trackcheckoutTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.trackcheckout.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trackcheckoutTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblExpireTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblExpire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblExpireTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblRoomsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblRooms.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblRoomsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblUserTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblUser.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblUserTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._countryCurrencyTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CountryCurrency.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._countryCurrencyTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._firsttimeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.firsttime.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._firsttimeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._hotelnameTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.hotelname.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._hotelnameTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._checkoutreportTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.checkoutreport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._checkoutreportTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._chargesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._chargesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._chargesoptionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.chargesoption.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._chargesoptionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._checkoutchargesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.checkoutcharges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._checkoutchargesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblCheckOutTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblCheckOut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblCheckOutTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblCusExpireTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblCusExpire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblCusExpireTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblCustomerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblCustomer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblCustomerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblCheckInTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblCheckIn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblCheckInTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._otherchargesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.othercharges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._otherchargesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblBookingTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblBooking.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblBookingTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblChangeRoomTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblChangeRoom.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblChangeRoomTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DBDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblPriceTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblPrice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblPriceTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trackcheckoutTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.trackcheckout.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trackcheckoutTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblExpireTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblExpire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblExpireTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblRoomsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblRooms.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblRoomsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblUserTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblUser.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblUserTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._countryCurrencyTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CountryCurrency.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._countryCurrencyTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._firsttimeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.firsttime.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._firsttimeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._hotelnameTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.hotelname.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._hotelnameTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._checkoutreportTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.checkoutreport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._checkoutreportTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._chargesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._chargesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._chargesoptionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.chargesoption.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._chargesoptionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._checkoutchargesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.checkoutcharges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._checkoutchargesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblCheckOutTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblCheckOut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblCheckOutTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblCusExpireTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblCusExpire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblCusExpireTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblCustomerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblCustomer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblCustomerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblCheckInTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblCheckIn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblCheckInTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._otherchargesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.othercharges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._otherchargesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblBookingTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblBooking.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblBookingTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblChangeRoomTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblChangeRoom.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblChangeRoomTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As DBDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblChangeRoomTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblChangeRoom.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblChangeRoomTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblBookingTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblBooking.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblBookingTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._otherchargesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.othercharges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._otherchargesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblCheckInTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblCheckIn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblCheckInTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblCustomerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblCustomer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblCustomerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblCusExpireTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblCusExpire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblCusExpireTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblCheckOutTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblCheckOut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblCheckOutTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._checkoutchargesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.checkoutcharges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._checkoutchargesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._chargesoptionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.chargesoption.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._chargesoptionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._chargesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._chargesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._checkoutreportTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.checkoutreport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._checkoutreportTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._hotelnameTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.hotelname.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._hotelnameTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._firsttimeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.firsttime.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._firsttimeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._countryCurrencyTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CountryCurrency.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._countryCurrencyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblUserTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblUser.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblUserTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblRoomsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblRooms.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblRoomsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblExpireTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblExpire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblExpireTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trackcheckoutTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.trackcheckout.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trackcheckoutTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblPriceTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblPrice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblPriceTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DBDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManag"& _ 
                        "er TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Closed)  _
                        = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._chargesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chargesTableAdapter, Me._chargesTableAdapter.Connection)
                    Me._chargesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._chargesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._chargesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chargesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chargesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chargesoptionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chargesoptionTableAdapter, Me._chargesoptionTableAdapter.Connection)
                    Me._chargesoptionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._chargesoptionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._chargesoptionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chargesoptionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chargesoptionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._checkoutchargesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._checkoutchargesTableAdapter, Me._checkoutchargesTableAdapter.Connection)
                    Me._checkoutchargesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._checkoutchargesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._checkoutchargesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._checkoutchargesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._checkoutchargesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._checkoutreportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._checkoutreportTableAdapter, Me._checkoutreportTableAdapter.Connection)
                    Me._checkoutreportTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._checkoutreportTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._checkoutreportTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._checkoutreportTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._checkoutreportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._countryCurrencyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._countryCurrencyTableAdapter, Me._countryCurrencyTableAdapter.Connection)
                    Me._countryCurrencyTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._countryCurrencyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._countryCurrencyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._countryCurrencyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._countryCurrencyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._firsttimeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._firsttimeTableAdapter, Me._firsttimeTableAdapter.Connection)
                    Me._firsttimeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._firsttimeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._firsttimeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._firsttimeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._firsttimeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hotelnameTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hotelnameTableAdapter, Me._hotelnameTableAdapter.Connection)
                    Me._hotelnameTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._hotelnameTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._hotelnameTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hotelnameTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hotelnameTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._otherchargesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._otherchargesTableAdapter, Me._otherchargesTableAdapter.Connection)
                    Me._otherchargesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._otherchargesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._otherchargesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._otherchargesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._otherchargesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblBookingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblBookingTableAdapter, Me._tblBookingTableAdapter.Connection)
                    Me._tblBookingTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblBookingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblBookingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblBookingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblBookingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblChangeRoomTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblChangeRoomTableAdapter, Me._tblChangeRoomTableAdapter.Connection)
                    Me._tblChangeRoomTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblChangeRoomTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblChangeRoomTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblChangeRoomTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblChangeRoomTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblCheckInTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblCheckInTableAdapter, Me._tblCheckInTableAdapter.Connection)
                    Me._tblCheckInTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCheckInTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblCheckInTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblCheckInTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblCheckInTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblCheckOutTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblCheckOutTableAdapter, Me._tblCheckOutTableAdapter.Connection)
                    Me._tblCheckOutTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCheckOutTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblCheckOutTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblCheckOutTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblCheckOutTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblCusExpireTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblCusExpireTableAdapter, Me._tblCusExpireTableAdapter.Connection)
                    Me._tblCusExpireTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCusExpireTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblCusExpireTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblCusExpireTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblCusExpireTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblCustomerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblCustomerTableAdapter, Me._tblCustomerTableAdapter.Connection)
                    Me._tblCustomerTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCustomerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblCustomerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblCustomerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblCustomerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblExpireTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblExpireTableAdapter, Me._tblExpireTableAdapter.Connection)
                    Me._tblExpireTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblExpireTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblExpireTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblExpireTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblExpireTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblPriceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblPriceTableAdapter, Me._tblPriceTableAdapter.Connection)
                    Me._tblPriceTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblPriceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblPriceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblPriceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblPriceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblRoomsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblRoomsTableAdapter, Me._tblRoomsTableAdapter.Connection)
                    Me._tblRoomsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblRoomsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblRoomsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblRoomsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblRoomsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblUserTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblUserTableAdapter, Me._tblUserTableAdapter.Connection)
                    Me._tblUserTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblUserTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblUserTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblUserTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblUserTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trackcheckoutTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trackcheckoutTableAdapter, Me._trackcheckoutTableAdapter.Connection)
                    Me._trackcheckoutTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trackcheckoutTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trackcheckoutTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trackcheckoutTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trackcheckoutTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._chargesTableAdapter) Is Nothing) Then
                    Me._chargesTableAdapter.Connection = CType(revertConnections(Me._chargesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._chargesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chargesoptionTableAdapter) Is Nothing) Then
                    Me._chargesoptionTableAdapter.Connection = CType(revertConnections(Me._chargesoptionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._chargesoptionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._checkoutchargesTableAdapter) Is Nothing) Then
                    Me._checkoutchargesTableAdapter.Connection = CType(revertConnections(Me._checkoutchargesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._checkoutchargesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._checkoutreportTableAdapter) Is Nothing) Then
                    Me._checkoutreportTableAdapter.Connection = CType(revertConnections(Me._checkoutreportTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._checkoutreportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._countryCurrencyTableAdapter) Is Nothing) Then
                    Me._countryCurrencyTableAdapter.Connection = CType(revertConnections(Me._countryCurrencyTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._countryCurrencyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._firsttimeTableAdapter) Is Nothing) Then
                    Me._firsttimeTableAdapter.Connection = CType(revertConnections(Me._firsttimeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._firsttimeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hotelnameTableAdapter) Is Nothing) Then
                    Me._hotelnameTableAdapter.Connection = CType(revertConnections(Me._hotelnameTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._hotelnameTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._otherchargesTableAdapter) Is Nothing) Then
                    Me._otherchargesTableAdapter.Connection = CType(revertConnections(Me._otherchargesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._otherchargesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblBookingTableAdapter) Is Nothing) Then
                    Me._tblBookingTableAdapter.Connection = CType(revertConnections(Me._tblBookingTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblBookingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblChangeRoomTableAdapter) Is Nothing) Then
                    Me._tblChangeRoomTableAdapter.Connection = CType(revertConnections(Me._tblChangeRoomTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblChangeRoomTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblCheckInTableAdapter) Is Nothing) Then
                    Me._tblCheckInTableAdapter.Connection = CType(revertConnections(Me._tblCheckInTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCheckInTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblCheckOutTableAdapter) Is Nothing) Then
                    Me._tblCheckOutTableAdapter.Connection = CType(revertConnections(Me._tblCheckOutTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCheckOutTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblCusExpireTableAdapter) Is Nothing) Then
                    Me._tblCusExpireTableAdapter.Connection = CType(revertConnections(Me._tblCusExpireTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCusExpireTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblCustomerTableAdapter) Is Nothing) Then
                    Me._tblCustomerTableAdapter.Connection = CType(revertConnections(Me._tblCustomerTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblCustomerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblExpireTableAdapter) Is Nothing) Then
                    Me._tblExpireTableAdapter.Connection = CType(revertConnections(Me._tblExpireTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblExpireTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblPriceTableAdapter) Is Nothing) Then
                    Me._tblPriceTableAdapter.Connection = CType(revertConnections(Me._tblPriceTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblPriceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblRoomsTableAdapter) Is Nothing) Then
                    Me._tblRoomsTableAdapter.Connection = CType(revertConnections(Me._tblRoomsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblRoomsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblUserTableAdapter) Is Nothing) Then
                    Me._tblUserTableAdapter.Connection = CType(revertConnections(Me._tblUserTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblUserTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trackcheckoutTableAdapter) Is Nothing) Then
                    Me._trackcheckoutTableAdapter.Connection = CType(revertConnections(Me._trackcheckoutTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trackcheckoutTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Function IsChildAndParent(ByVal child As Global.System.Data.DataRow, ByVal parent As Global.System.Data.DataRow) As Boolean
                Global.System.Diagnostics.Debug.Assert((Not (child) Is Nothing))
                Global.System.Diagnostics.Debug.Assert((Not (parent) Is Nothing))
                Dim newParent As Global.System.Data.DataRow = child.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Do While ((Not (newParent) Is Nothing)  _
                            AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                            AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                    newParent = newParent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Loop
                If (newParent Is Nothing) Then
                    newParent = child.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Do While ((Not (newParent) Is Nothing)  _
                                AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                                AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                        newParent = newParent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Loop
                End If
                If Object.ReferenceEquals(newParent, parent) Then
                    Return true
                End If
                Return false
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                If Me.IsChildAndParent(row1, row2) Then
                    Return Me._childFirst
                End If
                If Me.IsChildAndParent(row2, row1) Then
                    Return (-1 * Me._childFirst)
                End If
                Return 0
            End Function
        End Class
    End Class
End Namespace
