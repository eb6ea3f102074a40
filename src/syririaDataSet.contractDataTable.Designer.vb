Option Strict Off
Option Explicit On

Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "syririaDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/syririaDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecontract = New contractDataTable()
        MyBase.Tables.Add(Me.tablecontract)
        Me.tablefreight = New freightDataTable()
        MyBase.Tables.Add(Me.tablefreight)
        Me.tablefreight_cost = New freight_costDataTable()
        MyBase.Tables.Add(Me.tablefreight_cost)
        Me.tablelabor = New laborDataTable()
        MyBase.Tables.Add(Me.tablelabor)
        Me.tablestockpile = New stockpileDataTable()
        MyBase.Tables.Add(Me.tablestockpile)
        Me.tablestockpile_contract = New stockpile_contractDataTable()
        MyBase.Tables.Add(Me.tablestockpile_contract)
        Me.tabletransaction = New transactionDataTable()
        MyBase.Tables.Add(Me.tabletransaction)
        Me.tableunloading_cost = New unloading_costDataTable()
        MyBase.Tables.Add(Me.tableunloading_cost)
        Me.tableuser = New userDataTable()
        MyBase.Tables.Add(Me.tableuser)
        Me.tablevehicle = New vehicleDataTable()
        MyBase.Tables.Add(Me.tablevehicle)
        Me.tablevendor = New vendorDataTable()
        MyBase.Tables.Add(Me.tablevendor)
        Me.tablevendor_handling = New vendor_handlingDataTable()
        MyBase.Tables.Add(Me.tablevendor_handling)
        Me.tablevendor_handling_cost = New vendor_handling_costDataTable()
        MyBase.Tables.Add(Me.tablevendor_handling_cost)
        Me.tablesurattugas = New surattugasDataTable()
        MyBase.Tables.Add(Me.tablesurattugas)
        Me.tableshipment = New shipmentDataTable()
        MyBase.Tables.Add(Me.tableshipment)
        Me.tablesales = New salesDataTable()
        MyBase.Tables.Add(Me.tablesales)
        Me.tablecustomer = New customerDataTable()
        MyBase.Tables.Add(Me.tablecustomer)
        Me.tabletrx = New trxDataTable()
        MyBase.Tables.Add(Me.tabletrx)
        Me.tabletrxStockpileContract = New trxStockpileContractDataTable()
        MyBase.Tables.Add(Me.tabletrxStockpileContract)
        Me.tabletrxvehicle = New trxvehicleDataTable()
        MyBase.Tables.Add(Me.tabletrxvehicle)
        Me.tabletrxsupplierfreight = New trxsupplierfreightDataTable()
        MyBase.Tables.Add(Me.tabletrxsupplierfreight)
        Me.tabletrxvendor_handling = New trxvendor_handlingDataTable()
        MyBase.Tables.Add(Me.tabletrxvendor_handling)
        Me.tableuser_stockpile = New user_stockpileDataTable()
        MyBase.Tables.Add(Me.tableuser_stockpile)
        Me.tabletrx2 = New trx2DataTable()
        MyBase.Tables.Add(Me.tabletrx2)
        Me.tabletransaction_timbangan = New transaction_timbanganDataTable()
        MyBase.Tables.Add(Me.tabletransaction_timbangan)
        Me.tabletransaction_loading = New transaction_loadingDataTable()
        MyBase.Tables.Add(Me.tabletransaction_loading)
        Me.tabletrxLoading = New trxLoadingDataTable()
        MyBase.Tables.Add(Me.tabletrxLoading)
        Me.tablemaster_vessel = New master_vesselDataTable()
        MyBase.Tables.Add(Me.tablemaster_vessel)
        Me.tabletransaction_timbangan_rev = New transaction_timbangan_revDataTable()
        MyBase.Tables.Add(Me.tabletransaction_timbangan_rev)
        Me.tablemutasi_header = New mutasi_headerDataTable()
        MyBase.Tables.Add(Me.tablemutasi_header)
        Me.tablepictrx = New pictrxDataTable()
        MyBase.Tables.Add(Me.tablepictrx)
        Me.relationfk_contract_2_vendor = New Global.System.Data.DataRelation("fk_contract_2_vendor", New Global.System.Data.DataColumn() {Me.tablevendor.vendor_idColumn}, New Global.System.Data.DataColumn() {Me.tablecontract.vendor_idColumn}, false)
        Me.Relations.Add(Me.relationfk_contract_2_vendor)
        Me.relationfk_stockpile_contract_2_contract = New Global.System.Data.DataRelation("fk_stockpile_contract_2_contract", New Global.System.Data.DataColumn() {Me.tablecontract.contract_idColumn}, New Global.System.Data.DataColumn() {Me.tablestockpile_contract.contract_idColumn}, false)
        Me.Relations.Add(Me.relationfk_stockpile_contract_2_contract)
        Me.relationfk_stockpile_contract_2_stockpile = New Global.System.Data.DataRelation("fk_stockpile_contract_2_stockpile", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tablestockpile_contract.stockpile_idColumn}, false)
        Me.Relations.Add(Me.relationfk_stockpile_contract_2_stockpile)
        Me.relationfk_sales_2_stockpile = New Global.System.Data.DataRelation("fk_sales_2_stockpile", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tablesales.stockpile_idColumn}, false)
        Me.Relations.Add(Me.relationfk_sales_2_stockpile)
        Me.relationfk_contract_2_vendor1 = New Global.System.Data.DataRelation("fk_contract_2_vendor1", New Global.System.Data.DataColumn() {Me.tablevendor.vendor_idColumn}, New Global.System.Data.DataColumn() {Me.tabletrx.vendor_idColumn}, false)
        Me.Relations.Add(Me.relationfk_contract_2_vendor1)
        Me.relationfk_unloading_cost_2_vehicle = New Global.System.Data.DataRelation("fk_unloading_cost_2_vehicle", New Global.System.Data.DataColumn() {Me.tabletrxvehicle.vehicle_idColumn}, New Global.System.Data.DataColumn() {Me.tableunloading_cost.vehicle_idColumn}, false)
        Me.Relations.Add(Me.relationfk_unloading_cost_2_vehicle)
        Me.relationfk_freight_cost_2_freight = New Global.System.Data.DataRelation("fk_freight_cost_2_freight", New Global.System.Data.DataColumn() {Me.tabletrxsupplierfreight.freight_idColumn}, New Global.System.Data.DataColumn() {Me.tablefreight_cost.freight_idColumn}, false)
        Me.Relations.Add(Me.relationfk_freight_cost_2_freight)
        Me.relationfk_freight_cost_2_freight1 = New Global.System.Data.DataRelation("fk_freight_cost_2_freight1", New Global.System.Data.DataColumn() {Me.tablefreight.freight_idColumn}, New Global.System.Data.DataColumn() {Me.tablefreight_cost.freight_idColumn}, false)
        Me.Relations.Add(Me.relationfk_freight_cost_2_freight1)
        Me.relationfk_freight_cost_2_stockpile = New Global.System.Data.DataRelation("fk_freight_cost_2_stockpile", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tablefreight_cost.stockpile_idColumn}, false)
        Me.Relations.Add(Me.relationfk_freight_cost_2_stockpile)
        Me.relationfk_freight_cost_2_vendor = New Global.System.Data.DataRelation("fk_freight_cost_2_vendor", New Global.System.Data.DataColumn() {Me.tablevendor.vendor_idColumn}, New Global.System.Data.DataColumn() {Me.tablefreight_cost.vendor_idColumn}, false)
        Me.Relations.Add(Me.relationfk_freight_cost_2_vendor)
        Me.relationfk_unloading_cost_2_stockpile = New Global.System.Data.DataRelation("fk_unloading_cost_2_stockpile", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tableunloading_cost.stockpile_idColumn}, false)
        Me.Relations.Add(Me.relationfk_unloading_cost_2_stockpile)
        Me.relationfk_unloading_cost_2_vehicle1 = New Global.System.Data.DataRelation("fk_unloading_cost_2_vehicle1", New Global.System.Data.DataColumn() {Me.tablevehicle.vehicle_idColumn}, New Global.System.Data.DataColumn() {Me.tableunloading_cost.vehicle_idColumn}, false)
        Me.Relations.Add(Me.relationfk_unloading_cost_2_vehicle1)
        Me.relationfk_shipment_2_sales = New Global.System.Data.DataRelation("fk_shipment_2_sales", New Global.System.Data.DataColumn() {Me.tablesales.sales_idColumn}, New Global.System.Data.DataColumn() {Me.tableshipment.sales_idColumn}, false)
        Me.Relations.Add(Me.relationfk_shipment_2_sales)
        Me.relationfk_sales_2_customer = New Global.System.Data.DataRelation("fk_sales_2_customer", New Global.System.Data.DataColumn() {Me.tablecustomer.customer_idColumn}, New Global.System.Data.DataColumn() {Me.tablesales.customer_idColumn}, false)
        Me.Relations.Add(Me.relationfk_sales_2_customer)
        Me.relationfk_user_stockpile_2_stockpile = New Global.System.Data.DataRelation("fk_user_stockpile_2_stockpile", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tableuser_stockpile.stockpile_idColumn}, false)
        Me.Relations.Add(Me.relationfk_user_stockpile_2_stockpile)
        Me.relationfk_user_stockpile_2_user = New Global.System.Data.DataRelation("fk_user_stockpile_2_user", New Global.System.Data.DataColumn() {Me.tableuser.user_idColumn}, New Global.System.Data.DataColumn() {Me.tableuser_stockpile.user_idColumn}, false)
        Me.Relations.Add(Me.relationfk_user_stockpile_2_user)
        Me.relationmutasi_header_ibfk_1 = New Global.System.Data.DataRelation("mutasi_header_ibfk_1", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tablemutasi_header.stockpile_fromColumn}, false)
        Me.Relations.Add(Me.relationmutasi_header_ibfk_1)
        Me.relationmutasi_header_ibfk_2 = New Global.System.Data.DataRelation("mutasi_header_ibfk_2", New Global.System.Data.DataColumn() {Me.tablestockpile.stockpile_idColumn}, New Global.System.Data.DataColumn() {Me.tablemutasi_header.stockpile_toColumn}, false)
        Me.Relations.Add(Me.relationmutasi_header_ibfk_2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecontract() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefreight() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefreight_cost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelabor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializestockpile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializestockpile_contract() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeunloading_cost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeuser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevehicle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevendor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevendor_handling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevendor_handling_cost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesurattugas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeshipment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrxStockpileContract() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrxvehicle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrxsupplierfreight() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrxvendor_handling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeuser_stockpile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrx2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetransaction_timbangan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetransaction_loading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrxLoading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemaster_vessel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetransaction_timbangan_rev() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemutasi_header() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepictrx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As syririaDataSet = New syririaDataSet()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class contractDataTable
        Inherits Global.System.Data.TypedTableBase(Of contractRow)
        
        Private columncontract_id As Global.System.Data.DataColumn
        
        Private columncontract_type As Global.System.Data.DataColumn
        
        Private columnpo_no As Global.System.Data.DataColumn
        
        Private columncontract_no As Global.System.Data.DataColumn
        
        Private columnvendor_id As Global.System.Data.DataColumn
        
        Private columncurrency_id As Global.System.Data.DataColumn
        
        Private columnexchange_rate As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        Private columnprice_converted As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnadjustment As Global.System.Data.DataColumn
        
        Private columnadjustment_date As Global.System.Data.DataColumn
        
        Private columnadjustment_acc As Global.System.Data.DataColumn
        
        Private columnadjustment_notes As Global.System.Data.DataColumn
        
        Private columnadjustment_ppn As Global.System.Data.DataColumn
        
        Private columnpayment_status As Global.System.Data.DataColumn
        
        Private columncontract_status As Global.System.Data.DataColumn
        
        Private columninvoice_status As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columncompany_id As Global.System.Data.DataColumn
        
        Private columnentry_by As Global.System.Data.DataColumn
        
        Private columnentry_date As Global.System.Data.DataColumn
        
        Private columnsync_by As Global.System.Data.DataColumn
        
        Private columnsync_date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "contract"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contract_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontract_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contract_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontract_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property po_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpo_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contract_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontract_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vendor_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor_id
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event contractRowChanging As contractRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event contractRowChanged As contractRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event contractRowDeleting As contractRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event contractRowDeleted As contractRowChangeEventHandler
        
    End Class
    
End Class
