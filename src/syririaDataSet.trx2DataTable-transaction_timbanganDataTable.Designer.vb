Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trx2DataTable
        Inherits Global.System.Data.TypedTableBase(Of trx2Row)
        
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
            Me.columnsend_weight = New Global.System.Data.DataColumn("send_weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_weight)
            Me.columnbruto_weight = New Global.System.Data.DataColumn("bruto_weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbruto_weight)
            Me.columntarra_weight = New Global.System.Data.DataColumn("tarra_weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarra_weight)
            Me.columnnetto_weight = New Global.System.Data.DataColumn("netto_weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columntruck_status = New Global.System.Data.DataColumn("truck_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntruck_status)
            Me.columncounter = New Global.System.Data.DataColumn("counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncounter)
            Me.columntransaction_date2 = New Global.System.Data.DataColumn("transaction_date2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_date2)
            Me.columnloading_date2 = New Global.System.Data.DataColumn("loading_date2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloading_date2)
            Me.columnentry_date2 = New Global.System.Data.DataColumn("entry_date2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_date2)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columncontract_no = New Global.System.Data.DataColumn("contract_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontract_no)
            Me.columnvendor_name = New Global.System.Data.DataColumn("vendor_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_name)
            Me.columntransaction_type2 = New Global.System.Data.DataColumn("transaction_type2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_type2)
            Me.columnpo_no = New Global.System.Data.DataColumn("po_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpo_no)
            Me.columnstockpile_name = New Global.System.Data.DataColumn("stockpile_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockpile_name)
            Me.columnunloading_date2 = New Global.System.Data.DataColumn("unloading_date2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunloading_date2)
            Me.columnvehicle_name = New Global.System.Data.DataColumn("vehicle_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_name)
            Me.columnfreight_code = New Global.System.Data.DataColumn("freight_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight_code)
            Me.columnfreight_cost = New Global.System.Data.DataColumn("freight_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight_cost)
            Me.columnunloading_cost = New Global.System.Data.DataColumn("unloading_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunloading_cost)
            Me.columnvendor_handling_code = New Global.System.Data.DataColumn("vendor_handling_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_handling_code)
            Me.columnhandling_price = New Global.System.Data.DataColumn("handling_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandling_price)
            Me.columnsales_no = New Global.System.Data.DataColumn("sales_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsales_no)
            Me.columncustomer_name = New Global.System.Data.DataColumn("customer_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_name)
            Me.columnno_surattugas = New Global.System.Data.DataColumn("no_surattugas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_surattugas)
            Me.columnbalance = New Global.System.Data.DataColumn("balance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance)
            Me.columnlabor_name = New Global.System.Data.DataColumn("labor_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlabor_name)
            Me.columntransaction_in = New Global.System.Data.DataColumn("transaction_in", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_in)
            Me.columntransaction_out = New Global.System.Data.DataColumn("transaction_out", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_out)
            Me.columnstockpile_id = New Global.System.Data.DataColumn("stockpile_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockpile_id)
            Me.columnslip = New Global.System.Data.DataColumn("slip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslip)
            Me.columnstockpile_address = New Global.System.Data.DataColumn("stockpile_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockpile_address)
            Me.columnfreight_supplier = New Global.System.Data.DataColumn("freight_supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight_supplier)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransaction_id, Me.columnslip}, true))
            Me.columntransaction_id.AutoIncrement = true
            Me.columntransaction_id.AutoIncrementSeed = -1
            Me.columntransaction_id.AutoIncrementStep = -1
            Me.columntransaction_id.AllowDBNull = false
            Me.columnslip_no.MaxLength = 20
            Me.columnslip_retur.MaxLength = 20
            Me.columnvehicle_no.MaxLength = 200
            Me.columnpermit_no.MaxLength = 100
            Me.columndo_no.MaxLength = 100
            Me.columnsend_weight.MaxLength = 62
            Me.columnbruto_weight.MaxLength = 62
            Me.columntarra_weight.MaxLength = 62
            Me.columnnetto_weight.MaxLength = 62
            Me.columnnotes.MaxLength = 200
            Me.columndriver.MaxLength = 50
            Me.columnblock.MaxLength = 4
            Me.columntruck_status.AllowDBNull = false
            Me.columncounter.MaxLength = 15
            Me.columntransaction_date2.MaxLength = 40
            Me.columnloading_date2.MaxLength = 40
            Me.columnentry_date2.MaxLength = 54
            Me.columnuser_name.MaxLength = 100
            Me.columncontract_no.MaxLength = 200
            Me.columnvendor_name.MaxLength = 200
            Me.columntransaction_type2.AllowDBNull = false
            Me.columntransaction_type2.MaxLength = 2
            Me.columnpo_no.MaxLength = 50
            Me.columnstockpile_name.MaxLength = 50
            Me.columnunloading_date2.MaxLength = 40
            Me.columnvehicle_name.MaxLength = 100
            Me.columnfreight_code.MaxLength = 50
            Me.columnvendor_handling_code.MaxLength = 50
            Me.columnsales_no.MaxLength = 100
            Me.columncustomer_name.MaxLength = 200
            Me.columnno_surattugas.MaxLength = 45
            Me.columnbalance.MaxLength = 62
            Me.columnlabor_name.MaxLength = 200
            Me.columnslip.AllowDBNull = false
            Me.columnslip.MaxLength = 20
            Me.columnstockpile_address.MaxLength = 100
            Me.columnfreight_supplier.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtrx2Row() As trx2Row
            Return CType(Me.NewRow,trx2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New trx2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(trx2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent trx2RowChanged(Me, New trx2RowChangeEvent(CType(e.Row,trx2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent trx2RowChanging(Me, New trx2RowChangeEvent(CType(e.Row,trx2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent trx2RowDeleted(Me, New trx2RowChangeEvent(CType(e.Row,trx2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent trx2RowDeleting(Me, New trx2RowChangeEvent(CType(e.Row,trx2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetrx2Row(ByVal row As trx2Row)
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
            attribute2.FixedValue = "trx2DataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class transaction_timbanganDataTable
        Inherits Global.System.Data.TypedTableBase(Of transaction_timbanganRow)
        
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
        
        Private columntransaction_in As Global.System.Data.DataColumn
        
        Private columntransaction_out As Global.System.Data.DataColumn
        
        Private columnstockpile_id As Global.System.Data.DataColumn
        
        Private columnslip As Global.System.Data.DataColumn
        
        Private columnmutasi_id As Global.System.Data.DataColumn
        
        Private columnss_id As Global.System.Data.DataColumn
        
        Private columnpecah_slip As Global.System.Data.DataColumn
        
        Private columnuser_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "transaction_timbangan"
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
        Public ReadOnly Property transaction_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_id
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transaction_timbanganRowChanging As transaction_timbanganRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transaction_timbanganRowChanged As transaction_timbanganRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transaction_timbanganRowDeleting As transaction_timbanganRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event transaction_timbanganRowDeleted As transaction_timbanganRowChangeEventHandler
        
    End Class
    
End Class
