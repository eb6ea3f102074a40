Option Strict Off
Option Explicit On

Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trx2DataTable
        Inherits Global.System.Data.TypedTableBase(Of trx2Row)
        
        Private columntransaction_id As Global.System.Data.DataColumn
        
        Private columnslip_no As Global.System.Data.DataColumn
        
        Private columnslip_retur As Global.System.Data.DataColumn
        
        Private columnslip_upload As Global.System.Data.DataColumn
        
        Private columnproduct_id As Global.System.Data.DataColumn
        
        Private columnstockpile_contract_id As Global.System.Data.DataColumn
        
        Private columnshipment_id As Global.System.Data.DataColumn
        
        Private columntransaction_date As Global.System.Data.DataColumn
        
        Private columnloading_date As Global.System.Data.DataColumn
        
        Private columnvehicle_no As Global.System.Data.DataColumn
        
        Private columnlabor_id As Global.System.Data.DataColumn
        
        Private columnunloading_cost_id As Global.System.Data.DataColumn
        
        Private columnunloading_date As Global.System.Data.DataColumn
        
        Private columnhandling_cost_id As Global.System.Data.DataColumn
        
        Private columnfreight_cost_id As Global.System.Data.DataColumn
        
        Private columnpermit_no As Global.System.Data.DataColumn
        
        Private columndo_no As Global.System.Data.DataColumn
        
        Private columntransaction_type As Global.System.Data.DataColumn
        
        Private columnvendor_id As Global.System.Data.DataColumn
        
        Private columnsend_weight As Global.System.Data.DataColumn
        
        Private columnbruto_weight As Global.System.Data.DataColumn
        
        Private columntarra_weight As Global.System.Data.DataColumn
        
        Private columnnetto_weight As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columndriver As Global.System.Data.DataColumn
        
        Private columnhandling_quantity As Global.System.Data.DataColumn
        
        Private columnfreight_quantity As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnshrink As Global.System.Data.DataColumn
        
        Private columnfreight_price As Global.System.Data.DataColumn
        
        Private columnunloading_price As Global.System.Data.DataColumn
        
        Private columnunit_price As Global.System.Data.DataColumn
        
        Private columninventory_value As Global.System.Data.DataColumn
        
        Private columncust_tax_id As Global.System.Data.DataColumn
        
        Private columncurah_tax_id As Global.System.Data.DataColumn
        
        Private columnuc_tax_id As Global.System.Data.DataColumn
        
        Private columnfc_tax_id As Global.System.Data.DataColumn
        
        Private columndelivery_status As Global.System.Data.DataColumn
        
        Private columnblock As Global.System.Data.DataColumn
        
        Private columnpayment_id As Global.System.Data.DataColumn
        
        Private columnfc_payment_id As Global.System.Data.DataColumn
        
        Private columnhc_payment_id As Global.System.Data.DataColumn
        
        Private columnuc_payment_id As Global.System.Data.DataColumn
        
        Private columnsync_status As Global.System.Data.DataColumn
        
        Private columncompany_id As Global.System.Data.DataColumn
        
        Private columnentry_by As Global.System.Data.DataColumn
        
        Private columnentry_date As Global.System.Data.DataColumn
        
        Private columnmodify_by As Global.System.Data.DataColumn
        
        Private columnmodify_date As Global.System.Data.DataColumn
        
        Private columnnotim_status As Global.System.Data.DataColumn
        
        Private columntruck_status As Global.System.Data.DataColumn
        
        Private columncounter As Global.System.Data.DataColumn
        
        Private columntransaction_date2 As Global.System.Data.DataColumn
        
        Private columnloading_date2 As Global.System.Data.DataColumn
        
        Private columnentry_date2 As Global.System.Data.DataColumn
        
        Private columnuser_name As Global.System.Data.DataColumn
        
        Private columncontract_no As Global.System.Data.DataColumn
        
        Private columnvendor_name As Global.System.Data.DataColumn
        
        Private columntransaction_type2 As Global.System.Data.DataColumn
        
        Private columnpo_no As Global.System.Data.DataColumn
        
        Private columnstockpile_name As Global.System.Data.DataColumn
        
        Private columnunloading_date2 As Global.System.Data.DataColumn
        
        Private columnvehicle_name As Global.System.Data.DataColumn
        
        Private columnfreight_code As Global.System.Data.DataColumn
        
        Private columnfreight_cost As Global.System.Data.DataColumn
        
        Private columnunloading_cost As Global.System.Data.DataColumn
        
        Private columnvendor_handling_code As Global.System.Data.DataColumn
        
        Private columnhandling_price As Global.System.Data.DataColumn
        
        Private columnsales_no As Global.System.Data.DataColumn
        
        Private columncustomer_name As Global.System.Data.DataColumn
        
        Private columnno_surattugas As Global.System.Data.DataColumn
        
        Private columnbalance As Global.System.Data.DataColumn
        
        Private columnlabor_name As Global.System.Data.DataColumn
        
        Private columntransaction_in As Global.System.Data.DataColumn
        
        Private columntransaction_out As Global.System.Data.DataColumn
        
        Private columnstockpile_id As Global.System.Data.DataColumn
        
        Private columnslip As Global.System.Data.DataColumn
        
        Private columnstockpile_address As Global.System.Data.DataColumn
        
        Private columnfreight_supplier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transaction_type2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_type2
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
        Public ReadOnly Property stockpile_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockpile_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unloading_date2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnunloading_date2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vehicle_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property freight_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property freight_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unloading_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunloading_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vendor_handling_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor_handling_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handling_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandling_price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sales_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property customer_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property no_surattugasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno_surattugas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property balanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property labor_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlabor_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transaction_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transaction_outColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stockpile_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockpile_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property slipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stockpile_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockpile_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property freight_supplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight_supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As trx2Row
            Get
                Return CType(Me.Rows(index),trx2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event trx2RowChanging As trx2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event trx2RowChanged As trx2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event trx2RowDeleting As trx2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event trx2RowDeleted As trx2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtrx2Row(ByVal row As trx2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtrx2Row( _
                    ByVal slip_no As String,  _
                    ByVal slip_retur As String,  _
                    ByVal slip_upload As Integer,  _
                    ByVal product_id As Integer,  _
                    ByVal stockpile_contract_id As Integer,  _
                    ByVal shipment_id As Integer,  _
                    ByVal transaction_date As Date,  _
                    ByVal loading_date As Date,  _
                    ByVal vehicle_no As String,  _
                    ByVal labor_id As Integer,  _
                    ByVal unloading_cost_id As Integer,  _
                    ByVal unloading_date As Date,  _
                    ByVal handling_cost_id As Integer,  _
                    ByVal freight_cost_id As Integer,  _
                    ByVal permit_no As String,  _
                    ByVal do_no As String,  _
                    ByVal transaction_type As Boolean,  _
                    ByVal vendor_id As Integer,  _
                    ByVal send_weight As String,  _
                    ByVal bruto_weight As String,  _
                    ByVal tarra_weight As String,  _
                    ByVal netto_weight As String,  _
                    ByVal notes As String,  _
                    ByVal driver As String,  _
                    ByVal handling_quantity As Decimal,  _
                    ByVal freight_quantity As Decimal,  _
                    ByVal quantity As Decimal,  _
                    ByVal shrink As Decimal,  _
                    ByVal freight_price As Decimal,  _
                    ByVal unloading_price As Decimal,  _
                    ByVal unit_price As Decimal,  _
                    ByVal inventory_value As Decimal,  _
                    ByVal cust_tax_id As Integer,  _
                    ByVal curah_tax_id As Integer,  _
                    ByVal uc_tax_id As Integer,  _
                    ByVal fc_tax_id As Integer,  _
                    ByVal delivery_status As Boolean,  _
                    ByVal block As String,  _
                    ByVal payment_id As Integer,  _
                    ByVal fc_payment_id As Integer,  _
                    ByVal hc_payment_id As Integer,  _
                    ByVal uc_payment_id As Integer,  _
                    ByVal sync_status As Boolean,  _
                    ByVal company_id As Integer,  _
                    ByVal entry_by As Integer,  _
                    ByVal entry_date As Date,  _
                    ByVal modify_by As Integer,  _
                    ByVal modify_date As Date,  _
                    ByVal notim_status As Integer,  _
                    ByVal truck_status As Integer,  _
                    ByVal counter As String,  _
                    ByVal transaction_date2 As String,  _
                    ByVal loading_date2 As String,  _
                    ByVal entry_date2 As String,  _
                    ByVal user_name As String,  _
                    ByVal contract_no As String,  _
                    ByVal vendor_name As String,  _
                    ByVal transaction_type2 As String,  _
                    ByVal po_no As String,  _
                    ByVal stockpile_name As String,  _
                    ByVal unloading_date2 As String,  _
                    ByVal vehicle_name As String,  _
                    ByVal freight_code As String,  _
                    ByVal freight_cost As Decimal,  _
                    ByVal unloading_cost As Decimal,  _
                    ByVal vendor_handling_code As String,  _
                    ByVal handling_price As Decimal,  _
                    ByVal sales_no As String,  _
                    ByVal customer_name As String,  _
                    ByVal no_surattugas As String,  _
                    ByVal balance As String,  _
                    ByVal labor_name As String,  _
                    ByVal transaction_in As Date,  _
                    ByVal transaction_out As Date,  _
                    ByVal stockpile_id As Integer,  _
                    ByVal slip As String,  _
                    ByVal stockpile_address As String,  _
                    ByVal freight_supplier As String) As trx2Row
            Dim rowtrx2Row As trx2Row = CType(Me.NewRow,trx2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, slip_no, slip_retur, slip_upload, product_id, stockpile_contract_id, shipment_id, transaction_date, loading_date, vehicle_no, labor_id, unloading_cost_id, unloading_date, handling_cost_id, freight_cost_id, permit_no, do_no, transaction_type, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, notes, driver, handling_quantity, freight_quantity, quantity, shrink, freight_price, unloading_price, unit_price, inventory_value, cust_tax_id, curah_tax_id, uc_tax_id, fc_tax_id, delivery_status, block, payment_id, fc_payment_id, hc_payment_id, uc_payment_id, sync_status, company_id, entry_by, entry_date, modify_by, modify_date, notim_status, truck_status, counter, transaction_date2, loading_date2, entry_date2, user_name, contract_no, vendor_name, transaction_type2, po_no, stockpile_name, unloading_date2, vehicle_name, freight_code, freight_cost, unloading_cost, vendor_handling_code, handling_price, sales_no, customer_name, no_surattugas, balance, labor_name, transaction_in, transaction_out, stockpile_id, slip, stockpile_address, freight_supplier}
            rowtrx2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtrx2Row)
            Return rowtrx2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBytransaction_idslip(ByVal transaction_id As Integer, ByVal slip As String) As trx2Row
            Return CType(Me.Rows.Find(New Object() {transaction_id, slip}),trx2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As trx2DataTable = CType(MyBase.Clone,trx2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New trx2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntransaction_id = MyBase.Columns("transaction_id")
            Me.columnslip_no = MyBase.Columns("slip_no")
            Me.columnslip_retur = MyBase.Columns("slip_retur")
            Me.columnslip_upload = MyBase.Columns("slip_upload")
            Me.columnproduct_id = MyBase.Columns("product_id")
            Me.columnstockpile_contract_id = MyBase.Columns("stockpile_contract_id")
            Me.columnshipment_id = MyBase.Columns("shipment_id")
            Me.columntransaction_date = MyBase.Columns("transaction_date")
            Me.columnloading_date = MyBase.Columns("loading_date")
            Me.columnvehicle_no = MyBase.Columns("vehicle_no")
            Me.columnlabor_id = MyBase.Columns("labor_id")
            Me.columnunloading_cost_id = MyBase.Columns("unloading_cost_id")
            Me.columnunloading_date = MyBase.Columns("unloading_date")
            Me.columnhandling_cost_id = MyBase.Columns("handling_cost_id")
            Me.columnfreight_cost_id = MyBase.Columns("freight_cost_id")
            Me.columnpermit_no = MyBase.Columns("permit_no")
            Me.columndo_no = MyBase.Columns("do_no")
            Me.columntransaction_type = MyBase.Columns("transaction_type")
            Me.columnvendor_id = MyBase.Columns("vendor_id")
            Me.columnsend_weight = MyBase.Columns("send_weight")
            Me.columnbruto_weight = MyBase.Columns("bruto_weight")
            Me.columntarra_weight = MyBase.Columns("tarra_weight")
            Me.columnnetto_weight = MyBase.Columns("netto_weight")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columndriver = MyBase.Columns("driver")
            Me.columnhandling_quantity = MyBase.Columns("handling_quantity")
            Me.columnfreight_quantity = MyBase.Columns("freight_quantity")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnshrink = MyBase.Columns("shrink")
            Me.columnfreight_price = MyBase.Columns("freight_price")
            Me.columnunloading_price = MyBase.Columns("unloading_price")
            Me.columnunit_price = MyBase.Columns("unit_price")
            Me.columninventory_value = MyBase.Columns("inventory_value")
            Me.columncust_tax_id = MyBase.Columns("cust_tax_id")
            Me.columncurah_tax_id = MyBase.Columns("curah_tax_id")
            Me.columnuc_tax_id = MyBase.Columns("uc_tax_id")
            Me.columnfc_tax_id = MyBase.Columns("fc_tax_id")
            Me.columndelivery_status = MyBase.Columns("delivery_status")
            Me.columnblock = MyBase.Columns("block")
            Me.columnpayment_id = MyBase.Columns("payment_id")
            Me.columnfc_payment_id = MyBase.Columns("fc_payment_id")
            Me.columnhc_payment_id = MyBase.Columns("hc_payment_id")
            Me.columnuc_payment_id = MyBase.Columns("uc_payment_id")
            Me.columnsync_status = MyBase.Columns("sync_status")
            Me.columncompany_id = MyBase.Columns("company_id")
            Me.columnentry_by = MyBase.Columns("entry_by")
            Me.columnentry_date = MyBase.Columns("entry_date")
            Me.columnmodify_by = MyBase.Columns("modify_by")
            Me.columnmodify_date = MyBase.Columns("modify_date")
            Me.columnnotim_status = MyBase.Columns("notim_status")
            Me.columntruck_status = MyBase.Columns("truck_status")
            Me.columncounter = MyBase.Columns("counter")
            Me.columntransaction_date2 = MyBase.Columns("transaction_date2")
            Me.columnloading_date2 = MyBase.Columns("loading_date2")
            Me.columnentry_date2 = MyBase.Columns("entry_date2")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columncontract_no = MyBase.Columns("contract_no")
            Me.columnvendor_name = MyBase.Columns("vendor_name")
            Me.columntransaction_type2 = MyBase.Columns("transaction_type2")
            Me.columnpo_no = MyBase.Columns("po_no")
            Me.columnstockpile_name = MyBase.Columns("stockpile_name")
            Me.columnunloading_date2 = MyBase.Columns("unloading_date2")
            Me.columnvehicle_name = MyBase.Columns("vehicle_name")
            Me.columnfreight_code = MyBase.Columns("freight_code")
            Me.columnfreight_cost = MyBase.Columns("freight_cost")
            Me.columnunloading_cost = MyBase.Columns("unloading_cost")
            Me.columnvendor_handling_code = MyBase.Columns("vendor_handling_code")
            Me.columnhandling_price = MyBase.Columns("handling_price")
            Me.columnsales_no = MyBase.Columns("sales_no")
            Me.columncustomer_name = MyBase.Columns("customer_name")
            Me.columnno_surattugas = MyBase.Columns("no_surattugas")
            Me.columnbalance = MyBase.Columns("balance")
            Me.columnlabor_name = MyBase.Columns("labor_name")
            Me.columntransaction_in = MyBase.Columns("transaction_in")
            Me.columntransaction_out = MyBase.Columns("transaction_out")
            Me.columnstockpile_id = MyBase.Columns("stockpile_id")
            Me.columnslip = MyBase.Columns("slip")
            Me.columnstockpile_address = MyBase.Columns("stockpile_address")
            Me.columnfreight_supplier = MyBase.Columns("freight_supplier")
        End Sub
        
    End Class
    
End Class
