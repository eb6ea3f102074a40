Option Strict Off
Option Explicit On

Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As syririaDataSet = CType(MyBase.Clone,syririaDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecontract = CType(MyBase.Tables("contract"),contractDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontract) Is Nothing) Then
                Me.tablecontract.InitVars
            End If
        End If
        Me.tablefreight = CType(MyBase.Tables("freight"),freightDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefreight) Is Nothing) Then
                Me.tablefreight.InitVars
            End If
        End If
        Me.tablefreight_cost = CType(MyBase.Tables("freight_cost"),freight_costDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefreight_cost) Is Nothing) Then
                Me.tablefreight_cost.InitVars
            End If
        End If
        Me.tablelabor = CType(MyBase.Tables("labor"),laborDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelabor) Is Nothing) Then
                Me.tablelabor.InitVars
            End If
        End If
        Me.tablestockpile = CType(MyBase.Tables("stockpile"),stockpileDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestockpile) Is Nothing) Then
                Me.tablestockpile.InitVars
            End If
        End If
        Me.tablestockpile_contract = CType(MyBase.Tables("stockpile_contract"),stockpile_contractDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestockpile_contract) Is Nothing) Then
                Me.tablestockpile_contract.InitVars
            End If
        End If
        Me.tabletransaction = CType(MyBase.Tables("transaction"),transactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransaction) Is Nothing) Then
                Me.tabletransaction.InitVars
            End If
        End If
        Me.tableunloading_cost = CType(MyBase.Tables("unloading_cost"),unloading_costDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunloading_cost) Is Nothing) Then
                Me.tableunloading_cost.InitVars
            End If
        End If
        Me.tableuser = CType(MyBase.Tables("user"),userDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuser) Is Nothing) Then
                Me.tableuser.InitVars
            End If
        End If
        Me.tablevehicle = CType(MyBase.Tables("vehicle"),vehicleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevehicle) Is Nothing) Then
                Me.tablevehicle.InitVars
            End If
        End If
        Me.tablevendor = CType(MyBase.Tables("vendor"),vendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendor) Is Nothing) Then
                Me.tablevendor.InitVars
            End If
        End If
        Me.tablevendor_handling = CType(MyBase.Tables("vendor_handling"),vendor_handlingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendor_handling) Is Nothing) Then
                Me.tablevendor_handling.InitVars
            End If
        End If
        Me.tablevendor_handling_cost = CType(MyBase.Tables("vendor_handling_cost"),vendor_handling_costDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendor_handling_cost) Is Nothing) Then
                Me.tablevendor_handling_cost.InitVars
            End If
        End If
        Me.tablesurattugas = CType(MyBase.Tables("surattugas"),surattugasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesurattugas) Is Nothing) Then
                Me.tablesurattugas.InitVars
            End If
        End If
        Me.tableshipment = CType(MyBase.Tables("shipment"),shipmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipment) Is Nothing) Then
                Me.tableshipment.InitVars
            End If
        End If
        Me.tablesales = CType(MyBase.Tables("sales"),salesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesales) Is Nothing) Then
                Me.tablesales.InitVars
            End If
        End If
        Me.tablecustomer = CType(MyBase.Tables("customer"),customerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer) Is Nothing) Then
                Me.tablecustomer.InitVars
            End If
        End If
        Me.tabletrx = CType(MyBase.Tables("trx"),trxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrx) Is Nothing) Then
                Me.tabletrx.InitVars
            End If
        End If
        Me.tabletrxStockpileContract = CType(MyBase.Tables("trxStockpileContract"),trxStockpileContractDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrxStockpileContract) Is Nothing) Then
                Me.tabletrxStockpileContract.InitVars
            End If
        End If
        Me.tabletrxvehicle = CType(MyBase.Tables("trxvehicle"),trxvehicleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrxvehicle) Is Nothing) Then
                Me.tabletrxvehicle.InitVars
            End If
        End If
        Me.tabletrxsupplierfreight = CType(MyBase.Tables("trxsupplierfreight"),trxsupplierfreightDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrxsupplierfreight) Is Nothing) Then
                Me.tabletrxsupplierfreight.InitVars
            End If
        End If
        Me.tabletrxvendor_handling = CType(MyBase.Tables("trxvendor_handling"),trxvendor_handlingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrxvendor_handling) Is Nothing) Then
                Me.tabletrxvendor_handling.InitVars
            End If
        End If
        Me.tableuser_stockpile = CType(MyBase.Tables("user_stockpile"),user_stockpileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuser_stockpile) Is Nothing) Then
                Me.tableuser_stockpile.InitVars
            End If
        End If
        Me.tabletrx2 = CType(MyBase.Tables("trx2"),trx2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrx2) Is Nothing) Then
                Me.tabletrx2.InitVars
            End If
        End If
        Me.tabletransaction_timbangan = CType(MyBase.Tables("transaction_timbangan"),transaction_timbanganDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransaction_timbangan) Is Nothing) Then
                Me.tabletransaction_timbangan.InitVars
            End If
        End If
        Me.tabletransaction_loading = CType(MyBase.Tables("transaction_loading"),transaction_loadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransaction_loading) Is Nothing) Then
                Me.tabletransaction_loading.InitVars
            End If
        End If
        Me.tabletrxLoading = CType(MyBase.Tables("trxLoading"),trxLoadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrxLoading) Is Nothing) Then
                Me.tabletrxLoading.InitVars
            End If
        End If
        Me.tablemaster_vessel = CType(MyBase.Tables("master_vessel"),master_vesselDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemaster_vessel) Is Nothing) Then
                Me.tablemaster_vessel.InitVars
            End If
        End If
        Me.tabletransaction_timbangan_rev = CType(MyBase.Tables("transaction_timbangan_rev"),transaction_timbangan_revDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransaction_timbangan_rev) Is Nothing) Then
                Me.tabletransaction_timbangan_rev.InitVars
            End If
        End If
        Me.tablemutasi_header = CType(MyBase.Tables("mutasi_header"),mutasi_headerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemutasi_header) Is Nothing) Then
                Me.tablemutasi_header.InitVars
            End If
        End If
        Me.tablepictrx = CType(MyBase.Tables("pictrx"),pictrxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepictrx) Is Nothing) Then
                Me.tablepictrx.InitVars
            End If
        End If
        Me.relationfk_contract_2_vendor = Me.Relations("fk_contract_2_vendor")
        Me.relationfk_stockpile_contract_2_contract = Me.Relations("fk_stockpile_contract_2_contract")
        Me.relationfk_stockpile_contract_2_stockpile = Me.Relations("fk_stockpile_contract_2_stockpile")
        Me.relationfk_sales_2_stockpile = Me.Relations("fk_sales_2_stockpile")
        Me.relationfk_contract_2_vendor1 = Me.Relations("fk_contract_2_vendor1")
        Me.relationfk_unloading_cost_2_vehicle = Me.Relations("fk_unloading_cost_2_vehicle")
        Me.relationfk_freight_cost_2_freight = Me.Relations("fk_freight_cost_2_freight")
        Me.relationfk_freight_cost_2_freight1 = Me.Relations("fk_freight_cost_2_freight1")
        Me.relationfk_freight_cost_2_stockpile = Me.Relations("fk_freight_cost_2_stockpile")
        Me.relationfk_freight_cost_2_vendor = Me.Relations("fk_freight_cost_2_vendor")
        Me.relationfk_unloading_cost_2_stockpile = Me.Relations("fk_unloading_cost_2_stockpile")
        Me.relationfk_unloading_cost_2_vehicle1 = Me.Relations("fk_unloading_cost_2_vehicle1")
        Me.relationfk_shipment_2_sales = Me.Relations("fk_shipment_2_sales")
        Me.relationfk_sales_2_customer = Me.Relations("fk_sales_2_customer")
        Me.relationfk_user_stockpile_2_stockpile = Me.Relations("fk_user_stockpile_2_stockpile")
        Me.relationfk_user_stockpile_2_user = Me.Relations("fk_user_stockpile_2_user")
        Me.relationmutasi_header_ibfk_1 = Me.Relations("mutasi_header_ibfk_1")
        Me.relationmutasi_header_ibfk_2 = Me.Relations("mutasi_header_ibfk_2")
    End Sub
    
End Class
