Option Strict Off
Option Explicit On

Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class transactionDataTable
        Inherits Global.System.Data.TypedTableBase(Of transactionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property company_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property entry_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property entry_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property modify_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodify_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property modify_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodify_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notim_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotim_status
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As transactionRow
            Get
                Return CType(Me.Rows(index),transactionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transactionRowChanging As transactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transactionRowChanged As transactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transactionRowDeleting As transactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transactionRowDeleted As transactionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtransactionRow(ByVal row As transactionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtransactionRow( _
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
                    ByVal send_weight As Decimal,  _
                    ByVal bruto_weight As Decimal,  _
                    ByVal tarra_weight As Decimal,  _
                    ByVal netto_weight As Decimal,  _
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
                    ByVal notim_status As Integer) As transactionRow
            Dim rowtransactionRow As transactionRow = CType(Me.NewRow,transactionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, slip_no, slip_retur, slip_upload, product_id, stockpile_contract_id, shipment_id, transaction_date, loading_date, vehicle_no, labor_id, unloading_cost_id, unloading_date, handling_cost_id, freight_cost_id, permit_no, do_no, transaction_type, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, notes, driver, handling_quantity, freight_quantity, quantity, shrink, freight_price, unloading_price, unit_price, inventory_value, cust_tax_id, curah_tax_id, uc_tax_id, fc_tax_id, delivery_status, block, payment_id, fc_payment_id, hc_payment_id, uc_payment_id, sync_status, company_id, entry_by, entry_date, modify_by, modify_date, notim_status}
            rowtransactionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtransactionRow)
            Return rowtransactionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBytransaction_id(ByVal transaction_id As Integer) As transactionRow
            Return CType(Me.Rows.Find(New Object() {transaction_id}),transactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As transactionDataTable = CType(MyBase.Clone,transactionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New transactionDataTable()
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntransaction_id = New Global.System.Data.DataColumn("transaction_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_id)
            Me.columnslip_no = New Global.System.Data.DataColumn("slip_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslip_no)
            Me.columnslip_retur = New Global.System.Data.DataColumn("slip_retur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslip_retur)
            Me.columnslip_upload = New Global.System.Data.DataColumn("slip_upload", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslip_upload)
            Me.columnproduct_id = New Global.System.Data.DataColumn("product_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduct_id)
            Me.columnstockpile_contract_id = New Global.System.Data.DataColumn("stockpile_contract_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockpile_contract_id)
            Me.columnshipment_id = New Global.System.Data.DataColumn("shipment_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshipment_id)
            Me.columntransaction_date = New Global.System.Data.DataColumn("transaction_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_date)
            Me.columnloading_date = New Global.System.Data.DataColumn("loading_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloading_date)
            Me.columnvehicle_no = New Global.System.Data.DataColumn("vehicle_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_no)
            Me.columnlabor_id = New Global.System.Data.DataColumn("labor_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlabor_id)
            Me.columnunloading_cost_id = New Global.System.Data.DataColumn("unloading_cost_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunloading_cost_id)
            Me.columnunloading_date = New Global.System.Data.DataColumn("unloading_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunloading_date)
            Me.columnhandling_cost_id = New Global.System.Data.DataColumn("handling_cost_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandling_cost_id)
            Me.columnfreight_cost_id = New Global.System.Data.DataColumn("freight_cost_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight_cost_id)
            Me.columnpermit_no = New Global.System.Data.DataColumn("permit_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpermit_no)
            Me.columndo_no = New Global.System.Data.DataColumn("do_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndo_no)
            Me.columntransaction_type = New Global.System.Data.DataColumn("transaction_type", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_type)
            Me.columnvendor_id = New Global.System.Data.DataColumn("vendor_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_id)
            Me.columnsend_weight = New Global.System.Data.DataColumn("send_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_weight)
            Me.columnbruto_weight = New Global.System.Data.DataColumn("bruto_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbruto_weight)
            Me.columntarra_weight = New Global.System.Data.DataColumn("tarra_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarra_weight)
            Me.columnnetto_weight = New Global.System.Data.DataColumn("netto_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnetto_weight)
            Me.columnnotes = New Global.System.Data.DataColumn("notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotes)
            Me.columndriver = New Global.System.Data.DataColumn("driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndriver)
            Me.columnhandling_quantity = New Global.System.Data.DataColumn("handling_quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandling_quantity)
            Me.columnfreight_quantity = New Global.System.Data.DataColumn("freight_quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight_quantity)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnshrink = New Global.System.Data.DataColumn("shrink", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshrink)
            Me.columnfreight_price = New Global.System.Data.DataColumn("freight_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight_price)
            Me.columnunloading_price = New Global.System.Data.DataColumn("unloading_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunloading_price)
            Me.columnunit_price = New Global.System.Data.DataColumn("unit_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_price)
            Me.columninventory_value = New Global.System.Data.DataColumn("inventory_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninventory_value)
            Me.columncust_tax_id = New Global.System.Data.DataColumn("cust_tax_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_tax_id)
            Me.columncurah_tax_id = New Global.System.Data.DataColumn("curah_tax_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurah_tax_id)
            Me.columnuc_tax_id = New Global.System.Data.DataColumn("uc_tax_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuc_tax_id)
            Me.columnfc_tax_id = New Global.System.Data.DataColumn("fc_tax_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfc_tax_id)
            Me.columndelivery_status = New Global.System.Data.DataColumn("delivery_status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelivery_status)
            Me.columnblock = New Global.System.Data.DataColumn("block", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblock)
            Me.columnpayment_id = New Global.System.Data.DataColumn("payment_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_id)
            Me.columnfc_payment_id = New Global.System.Data.DataColumn("fc_payment_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfc_payment_id)
            Me.columnhc_payment_id = New Global.System.Data.DataColumn("hc_payment_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhc_payment_id)
            Me.columnuc_payment_id = New Global.System.Data.DataColumn("uc_payment_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuc_payment_id)
            Me.columnsync_status = New Global.System.Data.DataColumn("sync_status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_status)
            Me.columncompany_id = New Global.System.Data.DataColumn("company_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_id)
            Me.columnentry_by = New Global.System.Data.DataColumn("entry_by", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_by)
            Me.columnentry_date = New Global.System.Data.DataColumn("entry_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_date)
            Me.columnmodify_by = New Global.System.Data.DataColumn("modify_by", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodify_by)
            Me.columnmodify_date = New Global.System.Data.DataColumn("modify_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodify_date)
            Me.columnnotim_status = New Global.System.Data.DataColumn("notim_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotim_status)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransaction_id}, true))
            Me.columntransaction_id.AutoIncrement = true
            Me.columntransaction_id.AutoIncrementSeed = -1
            Me.columntransaction_id.AutoIncrementStep = -1
            Me.columntransaction_id.AllowDBNull = false
            Me.columntransaction_id.Unique = true
            Me.columnslip_no.MaxLength = 20
            Me.columnslip_retur.MaxLength = 20
            Me.columnvehicle_no.MaxLength = 200
            Me.columnpermit_no.MaxLength = 100
            Me.columndo_no.MaxLength = 100
            Me.columnnotes.MaxLength = 200
            Me.columndriver.MaxLength = 50
            Me.columnblock.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtransactionRow() As transactionRow
            Return CType(Me.NewRow,transactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transactionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent transactionRowChanged(Me, New transactionRowChangeEvent(CType(e.Row,transactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent transactionRowChanging(Me, New transactionRowChangeEvent(CType(e.Row,transactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent transactionRowDeleted(Me, New transactionRowChangeEvent(CType(e.Row,transactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent transactionRowDeleting(Me, New transactionRowChangeEvent(CType(e.Row,transactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetransactionRow(ByVal row As transactionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As syririaDataSet = New syririaDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "transactionDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
