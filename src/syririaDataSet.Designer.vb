'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("syririaDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecontract As contractDataTable
    
    Private tablefreight As freightDataTable
    
    Private tablefreight_cost As freight_costDataTable
    
    Private tablelabor As laborDataTable
    
    Private tablestockpile As stockpileDataTable
    
    Private tablestockpile_contract As stockpile_contractDataTable
    
    Private tabletransaction As transactionDataTable
    
    Private tableunloading_cost As unloading_costDataTable
    
    Private tableuser As userDataTable
    
    Private tablevehicle As vehicleDataTable
    
    Private tablevendor As vendorDataTable
    
    Private tablevendor_handling As vendor_handlingDataTable
    
    Private tablevendor_handling_cost As vendor_handling_costDataTable
    
    Private tablesurattugas As surattugasDataTable
    
    Private tableshipment As shipmentDataTable
    
    Private tablesales As salesDataTable
    
    Private tablecustomer As customerDataTable
    
    Private tabletrx As trxDataTable
    
    Private tabletrxStockpileContract As trxStockpileContractDataTable
    
    Private tabletrxvehicle As trxvehicleDataTable
    
    Private tabletrxsupplierfreight As trxsupplierfreightDataTable
    
    Private tabletrxvendor_handling As trxvendor_handlingDataTable
    
    Private tableuser_stockpile As user_stockpileDataTable
    
    Private tabletrx2 As trx2DataTable
    
    Private tabletransaction_timbangan As transaction_timbanganDataTable
    
    Private tabletransaction_loading As transaction_loadingDataTable
    
    Private tabletrxLoading As trxLoadingDataTable
    
    Private tablemaster_vessel As master_vesselDataTable
    
    Private tabletransaction_timbangan_rev As transaction_timbangan_revDataTable
    
    Private tablemutasi_header As mutasi_headerDataTable
    
    Private tablepictrx As pictrxDataTable
    
    Private relationfk_contract_2_vendor As Global.System.Data.DataRelation
    
    Private relationfk_stockpile_contract_2_contract As Global.System.Data.DataRelation
    
    Private relationfk_stockpile_contract_2_stockpile As Global.System.Data.DataRelation
    
    Private relationfk_sales_2_stockpile As Global.System.Data.DataRelation
    
    Private relationfk_contract_2_vendor1 As Global.System.Data.DataRelation
    
    Private relationfk_unloading_cost_2_vehicle As Global.System.Data.DataRelation
    
    Private relationfk_freight_cost_2_freight As Global.System.Data.DataRelation
    
    Private relationfk_freight_cost_2_freight1 As Global.System.Data.DataRelation
    
    Private relationfk_freight_cost_2_stockpile As Global.System.Data.DataRelation
    
    Private relationfk_freight_cost_2_vendor As Global.System.Data.DataRelation
    
    Private relationfk_unloading_cost_2_stockpile As Global.System.Data.DataRelation
    
    Private relationfk_unloading_cost_2_vehicle1 As Global.System.Data.DataRelation
    
    Private relationfk_shipment_2_sales As Global.System.Data.DataRelation
    
    Private relationfk_sales_2_customer As Global.System.Data.DataRelation
    
    Private relationfk_user_stockpile_2_stockpile As Global.System.Data.DataRelation
    
    Private relationfk_user_stockpile_2_user As Global.System.Data.DataRelation
    
    Private relationmutasi_header_ibfk_1 As Global.System.Data.DataRelation
    
    Private relationmutasi_header_ibfk_2 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("contract")) Is Nothing) Then
                MyBase.Tables.Add(New contractDataTable(ds.Tables("contract")))
            End If
            If (Not (ds.Tables("freight")) Is Nothing) Then
                MyBase.Tables.Add(New freightDataTable(ds.Tables("freight")))
            End If
            If (Not (ds.Tables("freight_cost")) Is Nothing) Then
                MyBase.Tables.Add(New freight_costDataTable(ds.Tables("freight_cost")))
            End If
            If (Not (ds.Tables("labor")) Is Nothing) Then
                MyBase.Tables.Add(New laborDataTable(ds.Tables("labor")))
            End If
            If (Not (ds.Tables("stockpile")) Is Nothing) Then
                MyBase.Tables.Add(New stockpileDataTable(ds.Tables("stockpile")))
            End If
            If (Not (ds.Tables("stockpile_contract")) Is Nothing) Then
                MyBase.Tables.Add(New stockpile_contractDataTable(ds.Tables("stockpile_contract")))
            End If
            If (Not (ds.Tables("transaction")) Is Nothing) Then
                MyBase.Tables.Add(New transactionDataTable(ds.Tables("transaction")))
            End If
            If (Not (ds.Tables("unloading_cost")) Is Nothing) Then
                MyBase.Tables.Add(New unloading_costDataTable(ds.Tables("unloading_cost")))
            End If
            If (Not (ds.Tables("user")) Is Nothing) Then
                MyBase.Tables.Add(New userDataTable(ds.Tables("user")))
            End If
            If (Not (ds.Tables("vehicle")) Is Nothing) Then
                MyBase.Tables.Add(New vehicleDataTable(ds.Tables("vehicle")))
            End If
            If (Not (ds.Tables("vendor")) Is Nothing) Then
                MyBase.Tables.Add(New vendorDataTable(ds.Tables("vendor")))
            End If
            If (Not (ds.Tables("vendor_handling")) Is Nothing) Then
                MyBase.Tables.Add(New vendor_handlingDataTable(ds.Tables("vendor_handling")))
            End If
            If (Not (ds.Tables("vendor_handling_cost")) Is Nothing) Then
                MyBase.Tables.Add(New vendor_handling_costDataTable(ds.Tables("vendor_handling_cost")))
            End If
            If (Not (ds.Tables("surattugas")) Is Nothing) Then
                MyBase.Tables.Add(New surattugasDataTable(ds.Tables("surattugas")))
            End If
            If (Not (ds.Tables("shipment")) Is Nothing) Then
                MyBase.Tables.Add(New shipmentDataTable(ds.Tables("shipment")))
            End If
            If (Not (ds.Tables("sales")) Is Nothing) Then
                MyBase.Tables.Add(New salesDataTable(ds.Tables("sales")))
            End If
            If (Not (ds.Tables("customer")) Is Nothing) Then
                MyBase.Tables.Add(New customerDataTable(ds.Tables("customer")))
            End If
            If (Not (ds.Tables("trx")) Is Nothing) Then
                MyBase.Tables.Add(New trxDataTable(ds.Tables("trx")))
            End If
            If (Not (ds.Tables("trxStockpileContract")) Is Nothing) Then
                MyBase.Tables.Add(New trxStockpileContractDataTable(ds.Tables("trxStockpileContract")))
            End If
            If (Not (ds.Tables("trxvehicle")) Is Nothing) Then
                MyBase.Tables.Add(New trxvehicleDataTable(ds.Tables("trxvehicle")))
            End If
            If (Not (ds.Tables("trxsupplierfreight")) Is Nothing) Then
                MyBase.Tables.Add(New trxsupplierfreightDataTable(ds.Tables("trxsupplierfreight")))
            End If
            If (Not (ds.Tables("trxvendor_handling")) Is Nothing) Then
                MyBase.Tables.Add(New trxvendor_handlingDataTable(ds.Tables("trxvendor_handling")))
            End If
            If (Not (ds.Tables("user_stockpile")) Is Nothing) Then
                MyBase.Tables.Add(New user_stockpileDataTable(ds.Tables("user_stockpile")))
            End If
            If (Not (ds.Tables("trx2")) Is Nothing) Then
                MyBase.Tables.Add(New trx2DataTable(ds.Tables("trx2")))
            End If
            If (Not (ds.Tables("transaction_timbangan")) Is Nothing) Then
                MyBase.Tables.Add(New transaction_timbanganDataTable(ds.Tables("transaction_timbangan")))
            End If
            If (Not (ds.Tables("transaction_loading")) Is Nothing) Then
                MyBase.Tables.Add(New transaction_loadingDataTable(ds.Tables("transaction_loading")))
            End If
            If (Not (ds.Tables("trxLoading")) Is Nothing) Then
                MyBase.Tables.Add(New trxLoadingDataTable(ds.Tables("trxLoading")))
            End If
            If (Not (ds.Tables("master_vessel")) Is Nothing) Then
                MyBase.Tables.Add(New master_vesselDataTable(ds.Tables("master_vessel")))
            End If
            If (Not (ds.Tables("transaction_timbangan_rev")) Is Nothing) Then
                MyBase.Tables.Add(New transaction_timbangan_revDataTable(ds.Tables("transaction_timbangan_rev")))
            End If
            If (Not (ds.Tables("mutasi_header")) Is Nothing) Then
                MyBase.Tables.Add(New mutasi_headerDataTable(ds.Tables("mutasi_header")))
            End If
            If (Not (ds.Tables("pictrx")) Is Nothing) Then
                MyBase.Tables.Add(New pictrxDataTable(ds.Tables("pictrx")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contract() As contractDataTable
        Get
            Return Me.tablecontract
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property freight() As freightDataTable
        Get
            Return Me.tablefreight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property freight_cost() As freight_costDataTable
        Get
            Return Me.tablefreight_cost
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property labor() As laborDataTable
        Get
            Return Me.tablelabor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property stockpile() As stockpileDataTable
        Get
            Return Me.tablestockpile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property stockpile_contract() As stockpile_contractDataTable
        Get
            Return Me.tablestockpile_contract
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property [transaction]() As transactionDataTable
        Get
            Return Me.tabletransaction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property unloading_cost() As unloading_costDataTable
        Get
            Return Me.tableunloading_cost
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property user() As userDataTable
        Get
            Return Me.tableuser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vehicle() As vehicleDataTable
        Get
            Return Me.tablevehicle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendor() As vendorDataTable
        Get
            Return Me.tablevendor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendor_handling() As vendor_handlingDataTable
        Get
            Return Me.tablevendor_handling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendor_handling_cost() As vendor_handling_costDataTable
        Get
            Return Me.tablevendor_handling_cost
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property surattugas() As surattugasDataTable
        Get
            Return Me.tablesurattugas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shipment() As shipmentDataTable
        Get
            Return Me.tableshipment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sales() As salesDataTable
        Get
            Return Me.tablesales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer() As customerDataTable
        Get
            Return Me.tablecustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trx() As trxDataTable
        Get
            Return Me.tabletrx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trxStockpileContract() As trxStockpileContractDataTable
        Get
            Return Me.tabletrxStockpileContract
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trxvehicle() As trxvehicleDataTable
        Get
            Return Me.tabletrxvehicle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trxsupplierfreight() As trxsupplierfreightDataTable
        Get
            Return Me.tabletrxsupplierfreight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trxvendor_handling() As trxvendor_handlingDataTable
        Get
            Return Me.tabletrxvendor_handling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property user_stockpile() As user_stockpileDataTable
        Get
            Return Me.tableuser_stockpile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trx2() As trx2DataTable
        Get
            Return Me.tabletrx2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transaction_timbangan() As transaction_timbanganDataTable
        Get
            Return Me.tabletransaction_timbangan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transaction_loading() As transaction_loadingDataTable
        Get
            Return Me.tabletransaction_loading
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trxLoading() As trxLoadingDataTable
        Get
            Return Me.tabletrxLoading
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property master_vessel() As master_vesselDataTable
        Get
            Return Me.tablemaster_vessel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transaction_timbangan_rev() As transaction_timbangan_revDataTable
        Get
            Return Me.tabletransaction_timbangan_rev
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mutasi_header() As mutasi_headerDataTable
        Get
            Return Me.tablemutasi_header
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pictrx() As pictrxDataTable
        Get
            Return Me.tablepictrx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
End Class
