Option Strict Off
Option Explicit On

Namespace syririaDataSetTableAdapters
    
    '''<summary>
    '''Holds the TableAdapters that the forms' designers hand it. Nothing calls UpdateAll, so it
    '''keeps only what the designers set.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Private _contractTableAdapter As contractTableAdapter
        
        Private _customerTableAdapter As customerTableAdapter
        
        Private _freightTableAdapter As freightTableAdapter
        
        Private _freight_costTableAdapter As freight_costTableAdapter
        
        Private _laborTableAdapter As laborTableAdapter
        
        Private _master_vesselTableAdapter As master_vesselTableAdapter
        
        Private _mutasi_headerTableAdapter As mutasi_headerTableAdapter
        
        Private _salesTableAdapter As salesTableAdapter
        
        Private _shipmentTableAdapter As shipmentTableAdapter
        
        Private _stockpileTableAdapter As stockpileTableAdapter
        
        Private _stockpile_contractTableAdapter As stockpile_contractTableAdapter
        
        Private _surattugasTableAdapter As surattugasTableAdapter
        
        Private _transactionTableAdapter As transactionTableAdapter
        
        Private _transaction_loadingTableAdapter As transaction_loadingTableAdapter
        
        Private _transaction_timbanganTableAdapter As transaction_timbanganTableAdapter
        
        Private _transaction_timbangan_revTableAdapter As transaction_timbangan_revTableAdapter
        
        Private _unloading_costTableAdapter As unloading_costTableAdapter
        
        Private _userTableAdapter As userTableAdapter
        
        Private _user_stockpileTableAdapter As user_stockpileTableAdapter
        
        Private _vehicleTableAdapter As vehicleTableAdapter
        
        Private _vendorTableAdapter As vendorTableAdapter
        
        Private _vendor_handlingTableAdapter As vendor_handlingTableAdapter
        
        Private _vendor_handling_costTableAdapter As vendor_handling_costTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contractTableAdapter() As contractTableAdapter
            Get
                Return Me._contractTableAdapter
            End Get
            Set
                Me._contractTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property customerTableAdapter() As customerTableAdapter
            Get
                Return Me._customerTableAdapter
            End Get
            Set
                Me._customerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freightTableAdapter() As freightTableAdapter
            Get
                Return Me._freightTableAdapter
            End Get
            Set
                Me._freightTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_costTableAdapter() As freight_costTableAdapter
            Get
                Return Me._freight_costTableAdapter
            End Get
            Set
                Me._freight_costTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property laborTableAdapter() As laborTableAdapter
            Get
                Return Me._laborTableAdapter
            End Get
            Set
                Me._laborTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property master_vesselTableAdapter() As master_vesselTableAdapter
            Get
                Return Me._master_vesselTableAdapter
            End Get
            Set
                Me._master_vesselTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mutasi_headerTableAdapter() As mutasi_headerTableAdapter
            Get
                Return Me._mutasi_headerTableAdapter
            End Get
            Set
                Me._mutasi_headerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property salesTableAdapter() As salesTableAdapter
            Get
                Return Me._salesTableAdapter
            End Get
            Set
                Me._salesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shipmentTableAdapter() As shipmentTableAdapter
            Get
                Return Me._shipmentTableAdapter
            End Get
            Set
                Me._shipmentTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpileTableAdapter() As stockpileTableAdapter
            Get
                Return Me._stockpileTableAdapter
            End Get
            Set
                Me._stockpileTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpile_contractTableAdapter() As stockpile_contractTableAdapter
            Get
                Return Me._stockpile_contractTableAdapter
            End Get
            Set
                Me._stockpile_contractTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property surattugasTableAdapter() As surattugasTableAdapter
            Get
                Return Me._surattugasTableAdapter
            End Get
            Set
                Me._surattugasTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transactionTableAdapter() As transactionTableAdapter
            Get
                Return Me._transactionTableAdapter
            End Get
            Set
                Me._transactionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_loadingTableAdapter() As transaction_loadingTableAdapter
            Get
                Return Me._transaction_loadingTableAdapter
            End Get
            Set
                Me._transaction_loadingTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_timbanganTableAdapter() As transaction_timbanganTableAdapter
            Get
                Return Me._transaction_timbanganTableAdapter
            End Get
            Set
                Me._transaction_timbanganTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_timbangan_revTableAdapter() As transaction_timbangan_revTableAdapter
            Get
                Return Me._transaction_timbangan_revTableAdapter
            End Get
            Set
                Me._transaction_timbangan_revTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_costTableAdapter() As unloading_costTableAdapter
            Get
                Return Me._unloading_costTableAdapter
            End Get
            Set
                Me._unloading_costTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property userTableAdapter() As userTableAdapter
            Get
                Return Me._userTableAdapter
            End Get
            Set
                Me._userTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_stockpileTableAdapter() As user_stockpileTableAdapter
            Get
                Return Me._user_stockpileTableAdapter
            End Get
            Set
                Me._user_stockpileTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vehicleTableAdapter() As vehicleTableAdapter
            Get
                Return Me._vehicleTableAdapter
            End Get
            Set
                Me._vehicleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendorTableAdapter() As vendorTableAdapter
            Get
                Return Me._vendorTableAdapter
            End Get
            Set
                Me._vendorTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendor_handlingTableAdapter() As vendor_handlingTableAdapter
            Get
                Return Me._vendor_handlingTableAdapter
            End Get
            Set
                Me._vendor_handlingTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendor_handling_costTableAdapter() As vendor_handling_costTableAdapter
            Get
                Return Me._vendor_handling_costTableAdapter
            End Get
            Set
                Me._vendor_handling_costTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
