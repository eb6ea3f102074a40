Namespace syririaDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class trxTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "trx"
            tableMapping.ColumnMappings.Add("transaction_id", "transaction_id")
            tableMapping.ColumnMappings.Add("slip_no", "slip_no")
            tableMapping.ColumnMappings.Add("slip_retur", "slip_retur")
            tableMapping.ColumnMappings.Add("slip_upload", "slip_upload")
            tableMapping.ColumnMappings.Add("product_id", "product_id")
            tableMapping.ColumnMappings.Add("stockpile_contract_id", "stockpile_contract_id")
            tableMapping.ColumnMappings.Add("shipment_id", "shipment_id")
            tableMapping.ColumnMappings.Add("transaction_date", "transaction_date")
            tableMapping.ColumnMappings.Add("loading_date", "loading_date")
            tableMapping.ColumnMappings.Add("vehicle_no", "vehicle_no")
            tableMapping.ColumnMappings.Add("labor_id", "labor_id")
            tableMapping.ColumnMappings.Add("unloading_cost_id", "unloading_cost_id")
            tableMapping.ColumnMappings.Add("unloading_date", "unloading_date")
            tableMapping.ColumnMappings.Add("handling_cost_id", "handling_cost_id")
            tableMapping.ColumnMappings.Add("freight_cost_id", "freight_cost_id")
            tableMapping.ColumnMappings.Add("permit_no", "permit_no")
            tableMapping.ColumnMappings.Add("do_no", "do_no")
            tableMapping.ColumnMappings.Add("transaction_type", "transaction_type")
            tableMapping.ColumnMappings.Add("vendor_id", "vendor_id")
            tableMapping.ColumnMappings.Add("notes", "notes")
            tableMapping.ColumnMappings.Add("driver", "driver")
            tableMapping.ColumnMappings.Add("handling_quantity", "handling_quantity")
            tableMapping.ColumnMappings.Add("freight_quantity", "freight_quantity")
            tableMapping.ColumnMappings.Add("quantity", "quantity")
            tableMapping.ColumnMappings.Add("shrink", "shrink")
            tableMapping.ColumnMappings.Add("freight_price", "freight_price")
            tableMapping.ColumnMappings.Add("unloading_price", "unloading_price")
            tableMapping.ColumnMappings.Add("unit_price", "unit_price")
            tableMapping.ColumnMappings.Add("inventory_value", "inventory_value")
            tableMapping.ColumnMappings.Add("cust_tax_id", "cust_tax_id")
            tableMapping.ColumnMappings.Add("curah_tax_id", "curah_tax_id")
            tableMapping.ColumnMappings.Add("uc_tax_id", "uc_tax_id")
            tableMapping.ColumnMappings.Add("fc_tax_id", "fc_tax_id")
            tableMapping.ColumnMappings.Add("delivery_status", "delivery_status")
            tableMapping.ColumnMappings.Add("block", "block")
            tableMapping.ColumnMappings.Add("payment_id", "payment_id")
            tableMapping.ColumnMappings.Add("fc_payment_id", "fc_payment_id")
            tableMapping.ColumnMappings.Add("hc_payment_id", "hc_payment_id")
            tableMapping.ColumnMappings.Add("uc_payment_id", "uc_payment_id")
            tableMapping.ColumnMappings.Add("sync_status", "sync_status")
            tableMapping.ColumnMappings.Add("company_id", "company_id")
            tableMapping.ColumnMappings.Add("entry_by", "entry_by")
            tableMapping.ColumnMappings.Add("entry_date", "entry_date")
            tableMapping.ColumnMappings.Add("modify_by", "modify_by")
            tableMapping.ColumnMappings.Add("modify_date", "modify_date")
            tableMapping.ColumnMappings.Add("notim_status", "notim_status")
            tableMapping.ColumnMappings.Add("truck_status", "truck_status")
            tableMapping.ColumnMappings.Add("transaction_date2", "transaction_date2")
            tableMapping.ColumnMappings.Add("loading_date2", "loading_date2")
            tableMapping.ColumnMappings.Add("entry_date2", "entry_date2")
            tableMapping.ColumnMappings.Add("user_name", "user_name")
            tableMapping.ColumnMappings.Add("contract_no", "contract_no")
            tableMapping.ColumnMappings.Add("vendor_name", "vendor_name")
            tableMapping.ColumnMappings.Add("transaction_type2", "transaction_type2")
            tableMapping.ColumnMappings.Add("po_no", "po_no")
            tableMapping.ColumnMappings.Add("stockpile_name", "stockpile_name")
            tableMapping.ColumnMappings.Add("unloading_date2", "unloading_date2")
            tableMapping.ColumnMappings.Add("vehicle_name", "vehicle_name")
            tableMapping.ColumnMappings.Add("freight_code", "freight_code")
            tableMapping.ColumnMappings.Add("freight_cost", "freight_cost")
            tableMapping.ColumnMappings.Add("unloading_cost", "unloading_cost")
            tableMapping.ColumnMappings.Add("vendor_handling_code", "vendor_handling_code")
            tableMapping.ColumnMappings.Add("handling_price", "handling_price")
            tableMapping.ColumnMappings.Add("sales_no", "sales_no")
            tableMapping.ColumnMappings.Add("customer_name", "customer_name")
            tableMapping.ColumnMappings.Add("no_surattugas", "no_surattugas")
            tableMapping.ColumnMappings.Add("labor_name", "labor_name")
            tableMapping.ColumnMappings.Add("send_weight", "send_weight")
            tableMapping.ColumnMappings.Add("bruto_weight", "bruto_weight")
            tableMapping.ColumnMappings.Add("tarra_weight", "tarra_weight")
            tableMapping.ColumnMappings.Add("netto_weight", "netto_weight")
            tableMapping.ColumnMappings.Add("balance", "balance")
            tableMapping.ColumnMappings.Add("transaction_in", "transaction_in")
            tableMapping.ColumnMappings.Add("transaction_out", "transaction_out")
            tableMapping.ColumnMappings.Add("stockpile_id", "stockpile_id")
            tableMapping.ColumnMappings.Add("slip", "slip")
            tableMapping.ColumnMappings.Add("stockpile_address", "stockpile_address")
            tableMapping.ColumnMappings.Add("freight_supplier", "freight_supplier")
            tableMapping.ColumnMappings.Add("counter", "counter")
            tableMapping.ColumnMappings.Add("mutasi_id", "mutasi_id")
            tableMapping.ColumnMappings.Add("pecah_slip", "pecah_slip")
            tableMapping.ColumnMappings.Add("pecah_slip2", "pecah_slip2")
            tableMapping.ColumnMappings.Add("pic", "pic")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.syririalocalConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(20) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT t .transaction_id, t .slip_no, t .slip_retur, t .slip_upload, t .product_"& _ 
                "id, t .stockpile_contract_id, t .shipment_id, t .transaction_date, t .loading_d"& _ 
                "ate, t .vehicle_no, t .labor_id, t .unloading_cost_id, t .unloading_date, t .han"& _ 
                "dling_cost_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t .freight_"& _ 
                "cost_id, t .permit_no, t .do_no, t .transaction_type, t .vendor_id, format(t .s"& _ 
                "end_weight, 0) AS send_weight, format(t .bruto_weight, 0) AS bruto_weight, form"& _ 
                "at(t .tarra_weight, 0) AS tarra_weight, format(t .netto_weight, 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AS"& _ 
                " netto_weight, t .notes, t .driver, t .handling_quantity, t .freight_quantity, "& _ 
                "t .quantity, t .shrink, t .freight_price, t .unloading_price, t .unit_price, t ."& _ 
                "inventory_value, t .cust_tax_id, t .curah_tax_id, t .uc_tax_id, t .fc_tax_id, t "& _ 
                ".delivery_status, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t .block, t .payment_id, t .fc_payment_id, t .hc_payment_"& _ 
                "id, t .uc_payment_id, t .sync_status, t .company_id, t .entry_by, t .entry_date"& _ 
                ", t .modify_by, t .modify_date, t .notim_status, t .truck_status, t .counter, DA"& _ 
                "TE_FORMAT(t .transaction_date, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  '%d %b %Y') AS transaction_date2, DATE_FORMAT("& _ 
                "t .loading_date, '%d %b %Y') AS loading_date2, DATE_FORMAT(t .entry_date, '%d %b"& _ 
                " %Y %H:%i:%s') AS entry_date2, u.user_name, con.contract_no, v.vendor_name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "          'IN' AS transaction_type2, con.po_no, s.stockpile_name, DATE_FORMAT(t .un"& _ 
                "loading_date, '%d %b %Y') AS unloading_date2, vh.vehicle_name, f.freight_code, f"& _ 
                "c.price AS freight_cost, uc.price AS unloading_cost, vhd.vendor_handling_code, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "          vhc.price AS handling_price, sl.sales_no, cust.customer_name, st.no_surat"& _ 
                "tugas, format(con.quantity, 0) AS balance, l.labor_name, t .transaction_in, t .t"& _ 
                "ransaction_out, t .stockpile_id, t .slip, s.stockpile_address, f.freight_supplie"& _ 
                "r, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t .mutasi_id, t .pecah_slip, CASE WHEN t .pecah_slip = 0 THEN 'No' ELSE 'Y"& _ 
                "es' end AS pecah_slip2,pic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan t LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "stockpile_contract sc ON sc.stockpile_contract_id = t .stockpile_contract_id LE"& _ 
                "FT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s ON s.stockpile_id = t .stockpile_id LEF"& _ 
                "T OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  contract con ON con.contract_id = sc.contract_id LEFT"& _ 
                " OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor v ON v.vendor_id = t .vendor_id LEFT OUTER JOI"& _ 
                "N"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  unloading_cost uc ON uc.unloading_cost_id = t .unload"& _ 
                "ing_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vehicle vh ON vh.vehicle_id = uc.vehi"& _ 
                "cle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight_cost fc ON fc.freight_cost_id = t .f"& _ 
                "reight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight f ON f.freight_id = fc.f"& _ 
                "reight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  shipment sh ON sh.shipment_id = t .ship"& _ 
                "ment_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  sales sl ON sl.sales_id = sh.sales_i"& _ 
                "d LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s2 ON s2.stockpile_id = sl.stockpile_i"& _ 
                "d LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  customer cust ON cust.customer_id = sl.customer_i"& _ 
                "d LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling_cost vhc ON vhc.handling_cost_id ="& _ 
                " t .handling_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling vhd ON vhd."& _ 
                "vendor_handling_id = vhc.vendor_handling_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  `u"& _ 
                "ser` u ON u.user_id = t .entry_by LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  surattugas st ON st.co"& _ 
                "unter = t .counter LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  labor l ON l.labor_id = t .labo"& _ 
                "r_id"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT t.transaction_id, t.slip_no, t.slip_retur, t.slip_upload, t.product_id, t"& _ 
                ".stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.veh"& _ 
                "icle_no, t.labor_id, t.unloading_cost_id, t.unloading_date, t.handling_cost_id,"& _ 
                " t.freight_cost_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.permit_no, t.do_no, t.transaction_type, t.vendor_"& _ 
                "id, format(t.send_weight, 0) AS send_weight, format(t.bruto_weight, 0) AS bruto"& _ 
                "_weight, format(t.tarra_weight, 0) AS tarra_weight, format(t.netto_weight, 0) AS"& _ 
                " netto_weight, t.notes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.driver, t.handling_quantity, t.freight_quantity,"& _ 
                " t.quantity, t.shrink, t.freight_price, t.unloading_price, t.unit_price, t.inven"& _ 
                "tory_value, t.cust_tax_id, t.curah_tax_id, t.uc_tax_id, t.fc_tax_id, t.delivery_"& _ 
                "status, t.block, t.payment_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.fc_payment_id, t.hc_payment_id, t.uc_pay"& _ 
                "ment_id, t.sync_status, t.company_id, t.entry_by, t.entry_date, t.modify_by, t.m"& _ 
                "odify_date, t.notim_status, t.truck_status, t.counter, DATE_FORMAT(t.transaction"& _ 
                "_date, '%d %b %Y') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AS transaction_date2, DATE_FORMAT(t.loading_date, "& _ 
                "'%d %b %Y') AS loading_date2, DATE_FORMAT(t.entry_date, '%d %b %Y %H:%i:%s') AS "& _ 
                "entry_date2, u.user_name, con.contract_no, v.vendor_name, 'IN' AS transaction_ty"& _ 
                "pe2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  con.po_no, s.stockpile_name, DATE_FORMAT(t.unloadi"& _ 
                "ng_date, '%d %b %Y') AS unloading_date2, vh.vehicle_name, f.freight_code, fc.pri"& _ 
                "ce AS freight_cost, uc.price AS unloading_cost, vhd.vendor_handling_code, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "vhc.price AS handling_price, sl.sales_no, cust.customer_name, st.no_surattugas, "& _ 
                "format(con.quantity, 0) AS balance, l.labor_name, t.transaction_in, t.transactio"& _ 
                "n_out, t.stockpile_id, t.slip, s.stockpile_address, f.freight_supplier, t.pic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "    transaction_timbangan t LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile_contract sc ON sc.stoc"& _ 
                "kpile_contract_id = t.stockpile_contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s"& _ 
                " ON s.stockpile_id = t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  contract con"& _ 
                " ON con.contract_id = sc.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor v ON"& _ 
                " v.vendor_id = t.vendor_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  unloading_cost uc"& _ 
                " ON uc.unloading_cost_id = t.unloading_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "       vehicle vh ON vh.vehicle_id = uc.vehicle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "       freight_cost fc ON fc.freight_cost_id = t.freight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                  freight f ON f.freight_id = fc.freight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "           shipment sh ON sh.shipment_id = t.shipment_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "           sales sl ON sl.sales_id = sh.sales_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "     stockpile s2 ON s2.stockpile_id = sl.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                  customer cust ON cust.customer_id = sl.customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                  vendor_handling_cost vhc ON vhc.handling_cost_id = t.handling_"& _ 
                "cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling vhd ON vhd.vendor_handling_i"& _ 
                "d = vhc.vendor_handling_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  `user` u ON u.user_id = t."& _ 
                "entry_by LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  surattugas st ON st.counter = t.counter LE"& _ 
                "FT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  labor l ON l.labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (t.trans"& _ 
                "action_date BETWEEN @transactionDate1 AND @transactionDate2) AND (t.vehicle_no L"& _ 
                "IKE CONCAT('%', @vehicleNo, '%'))"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate1"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate2"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT t.transaction_id, t.slip_no, t.slip_retur, t.slip_upload, t.product_id, t"& _ 
                ".stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.veh"& _ 
                "icle_no, t.labor_id, t.unloading_cost_id, t.unloading_date, t.handling_cost_id,"& _ 
                " t.freight_cost_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.permit_no, t.do_no, t.transaction_type, t.vendor_"& _ 
                "id, format(t.send_weight, 0) AS send_weight, format(t.bruto_weight, 0) AS bruto"& _ 
                "_weight, format(t.tarra_weight, 0) AS tarra_weight, format(t.netto_weight, 0) AS"& _ 
                " netto_weight, t.notes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.driver, t.handling_quantity, t.freight_quantity,"& _ 
                " t.quantity, t.shrink, t.freight_price, t.unloading_price, t.unit_price, t.inven"& _ 
                "tory_value, t.cust_tax_id, t.curah_tax_id, t.uc_tax_id, t.fc_tax_id, t.delivery_"& _ 
                "status, t.block, t.payment_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.fc_payment_id, t.hc_payment_id, t.uc_pay"& _ 
                "ment_id, t.sync_status, t.company_id, t.entry_by, t.entry_date, t.modify_by, t.m"& _ 
                "odify_date, t.notim_status, t.truck_status, t.counter, DATE_FORMAT(t.transaction"& _ 
                "_date, '%d %b %Y') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AS transaction_date2, DATE_FORMAT(t.loading_date, "& _ 
                "'%d %b %Y') AS loading_date2, DATE_FORMAT(t.entry_date, '%d %b %Y %H:%i:%s') AS "& _ 
                "entry_date2, u.user_name, con.contract_no, v.vendor_name, 'IN' AS transaction_ty"& _ 
                "pe2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  con.po_no, s.stockpile_name, DATE_FORMAT(t.unloadi"& _ 
                "ng_date, '%d %b %Y') AS unloading_date2, vh.vehicle_name, f.freight_code, fc.pri"& _ 
                "ce AS freight_cost, uc.price AS unloading_cost, vhd.vendor_handling_code, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "vhc.price AS handling_price, sl.sales_no, cust.customer_name, st.no_surattugas, "& _ 
                "format(con.quantity, 0) AS balance, l.labor_name, t.transaction_in, t.transactio"& _ 
                "n_out, t.stockpile_id, t.slip, s.stockpile_address, f.freight_supplier,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(CASE WHEN t .pecah_slip"& _ 
                " = 0 THEN 'No' ELSE 'Yes' end) AS pecah_slip2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan t LEFT O"& _ 
                "UTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile_contract sc ON sc.stockpile_contract_id = "& _ 
                "t.stockpile_contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s ON s.stockpile_id ="& _ 
                " t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  contract con ON con.contract_id = s"& _ 
                "c.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor v ON v.vendor_id = t.vendor_i"& _ 
                "d LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  unloading_cost uc ON uc.unloading_cost_id = t.unlo"& _ 
                "ading_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vehicle vh ON vh.vehicle_id = uc.vehicl"& _ 
                "e_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight_cost fc ON fc.freight_cost_id = t.fre"& _ 
                "ight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight f ON f.freight_id = fc.freig"& _ 
                "ht_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  shipment sh ON sh.shipment_id = t.shipm"& _ 
                "ent_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  sales sl ON sl.sales_id = sh.sales_id "& _ 
                "LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s2 ON s2.stockpile_id = sl.stockp"& _ 
                "ile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  customer cust ON cust.customer_id = sl"& _ 
                ".customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling_cost vhc ON vhc.ha"& _ 
                "ndling_cost_id = t.handling_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_hand"& _ 
                "ling vhd ON vhd.vendor_handling_id = vhc.vendor_handling_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                  `user` u ON u.user_id = t.entry_by LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "       surattugas st ON st.counter = t.counter LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "      labor l ON l.labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (t.counter = @counter) AND ("& _ 
                "t.truck_status = 1) AND (t.stockpile_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (SELECT st"& _ 
                "ockpile_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       FROM      user_stockpile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                  WHERE   (user_id = @userId)))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@counter"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 15
            param.IsNullable = true
            param.SourceColumn = "counter"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@userId"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT t.transaction_id, t.slip_no, t.slip_retur, t.slip_upload, t.product_id, t"& _ 
                ".stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.veh"& _ 
                "icle_no, t.labor_id, t.unloading_cost_id, t.unloading_date, t.handling_cost_id,"& _ 
                " t.freight_cost_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.permit_no, t.do_no, t.transaction_type, t.vendor_"& _ 
                "id, format(t.send_weight, 0) AS send_weight, format(t.bruto_weight, 0) AS bruto"& _ 
                "_weight, format(t.tarra_weight, 0) AS tarra_weight, format(t.netto_weight, 0) AS"& _ 
                " netto_weight, t.notes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.driver, t.handling_quantity, t.freight_quantity,"& _ 
                " t.quantity, t.shrink, t.freight_price, t.unloading_price, t.unit_price, t.inven"& _ 
                "tory_value, t.cust_tax_id, t.curah_tax_id, t.uc_tax_id, t.fc_tax_id, t.delivery_"& _ 
                "status, t.block, t.payment_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.fc_payment_id, t.hc_payment_id, t.uc_pay"& _ 
                "ment_id, t.sync_status, t.company_id, t.entry_by, t.entry_date, t.modify_by, t.m"& _ 
                "odify_date, t.notim_status, t.truck_status, t.counter, DATE_FORMAT(t.transaction"& _ 
                "_date, '%d %b %Y') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AS transaction_date2, DATE_FORMAT(t.loading_date, "& _ 
                "'%d %b %Y') AS loading_date2, DATE_FORMAT(t.entry_date, '%d %b %Y %H:%i:%s') AS "& _ 
                "entry_date2, u.user_name, con.contract_no, v.vendor_name, 'IN' AS transaction_ty"& _ 
                "pe2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  con.po_no, s.stockpile_name, DATE_FORMAT(t.unloadi"& _ 
                "ng_date, '%d %b %Y') AS unloading_date2, vh.vehicle_name, f.freight_code, fc.pri"& _ 
                "ce AS freight_cost, uc.price AS unloading_cost, vhd.vendor_handling_code, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "vhc.price AS handling_price, sl.sales_no, cust.customer_name, st.no_surattugas, "& _ 
                "format(con.quantity, 0) AS balance, l.labor_name, t.transaction_in, t.transactio"& _ 
                "n_out, t.stockpile_id, t.slip, s.stockpile_address, f.freight_supplier,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"CASE WHEN t .pecah_"& _ 
                "slip = 0 THEN 'No' ELSE 'Yes' end AS pecah_slip2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan t LEFT OUT"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile_contract sc ON sc.stockpile_contract_id = t"& _ 
                ".stockpile_contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s ON s.stockpile_id = "& _ 
                "t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  contract con ON con.contract_id = s"& _ 
                "c.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor v ON v.vendor_id = t.vendor_id"& _ 
                " LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  unloading_cost uc ON uc.unloading_cost_id = t.u"& _ 
                "nloading_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vehicle vh ON vh.vehicle_id = uc.ve"& _ 
                "hicle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight_cost fc ON fc.freight_cost_id ="& _ 
                " t.freight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight f ON f.freight_id = fc.fr"& _ 
                "eight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  shipment sh ON sh.shipment_id = t.sh"& _ 
                "ipment_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  sales sl ON sl.sales_id = sh.sales_i"& _ 
                "d LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s2 ON s2.stockpile_id = sl.stockp"& _ 
                "ile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  customer cust ON cust.customer_id = sl"& _ 
                ".customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling_cost vhc ON vhc.ha"& _ 
                "ndling_cost_id = t.handling_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_hand"& _ 
                "ling vhd ON vhd.vendor_handling_id = vhc.vendor_handling_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "           `user` u ON u.user_id = t.entry_by LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  surattu"& _ 
                "gas st ON st.counter = t.counter LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  labor l ON l.lab"& _ 
                "or_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (t.ss_id = @ssId) AND (t.truck_status = 1) AND ("& _ 
                "t.stockpile_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (SELECT stockpile_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "            FROM      user_stockpile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       WHERE   (user_id = @userId)))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ssId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ss_id"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@userId"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SELECT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.transaction_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.slip_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.slip_retur,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.slip_upload,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.product_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.stockpile_contract_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.shipment_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.transaction_date,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.loading_date,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.labor_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.unloading_cost_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.unloading_date,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.handling_cost_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.freight_cost_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.permit_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.do_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.transaction_type,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.vendor_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.vendor_id IS NOT NULL THEN (SELECT vendor_name FROM vendor WHERE vendor_id=tr.vendor_id) ELSE v.vendor_name END AS vendor_name,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.stockpile_contract_id IS NOT NULL THEN (SELECT contract_no FROM contract ct JOIN stockpile_contract scr ON ct.contract_id=scr.contract_id WHERE scr.stockpile_contract_id=tr.stockpile_contract_id) ELSE con.contract_no END AS contract_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.send_weight IS NOT NULL THEN FORMAT(tr.send_weight,0) ELSE FORMAT(t.send_weight,0) END AS send_weight,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.bruto_weight IS NOT NULL THEN FORMAT(tr.bruto_weight,0) ELSE FORMAT(t.bruto_weight,0) END AS bruto_weight,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.tara_weight IS NOT NULL THEN FORMAT(tr.tara_weight,0) ELSE FORMAT(t.tarra_weight,0) END AS tarra_weight,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.netto_weight IS NOT NULL THEN FORMAT(tr.netto_weight,0) ELSE FORMAT(t.netto_weight,0) END AS netto_weight,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.driver IS NOT NULL THEN tr.driver ELSE t.driver END AS driver,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN tr.vehicle_no IS NOT NULL THEN tr.vehicle_no ELSE t.vehicle_no END AS vehicle_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.notes,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.handling_quantity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.freight_quantity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.quantity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.shrink,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.freight_price,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.unloading_price,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.unit_price,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.inventory_value,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.cust_tax_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.curah_tax_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.uc_tax_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.fc_tax_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.delivery_status,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.block,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.payment_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.fc_payment_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.hc_payment_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.uc_payment_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.sync_status,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.company_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.entry_by,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.entry_date,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.modify_by,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.modify_date,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.notim_status,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.truck_status,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.counter,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      DATE_FORMAT (t.transaction_date, '%d %b %Y') AS transaction_date2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      DATE_FORMAT (t.loading_date, '%d %b %Y') AS loading_date2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      DATE_FORMAT ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.entry_date,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      '%d %b %Y %H:%i:%s'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ) AS entry_date2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      u.user_name,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      'IN' AS transaction_type2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      con.po_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      s.stockpile_name,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      DATE_FORMAT (t.unloading_date, '%d %b %Y') AS unloading_date2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      vh.vehicle_name,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      f.freight_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      fc.price AS freight_cost,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      uc.price AS unloading_cost,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      vhd.vendor_handling_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      vhc.price AS handling_price,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      sl.sales_no,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      cust.customer_name,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      st.no_surattugas,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      FORMAT (con.quantity, 0) AS balance,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      l.labor_name,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.transaction_in,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.transaction_out,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.stockpile_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      t.slip,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      s.stockpile_address,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      f.freight_supplier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      FROM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      transaction_timbangan t"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN transaction_timbangan_rev tr"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON t.slip=tr.slip"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN stockpile_contract sc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON sc.stockpile_contract_id = t.stockpile_contract_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN stockpile s"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON s.stockpile_id = t.stockpile_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN contract con"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON con.contract_id = sc.contract_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN vendor v"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON v.vendor_id = t.vendor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN unloading_cost uc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON uc.unloading_cost_id = t.unloading_cost_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN vehicle vh"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON vh.vehicle_id = uc.vehicle_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN freight_cost fc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON fc.freight_cost_id = t.freight_cost_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN freight f"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON f.freight_id = fc.freight_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN shipment sh"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON sh.shipment_id = t.shipment_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN sales sl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON sl.sales_id = sh.sales_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN stockpile s2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON s2.stockpile_id = sl.stockpile_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN customer cust"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON cust.customer_id = sl.customer_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN vendor_handling_cost vhc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON vhc.handling_cost_id = t.handling_cost_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN vendor_handling vhd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON vhd.vendor_handling_id = vhc.vendor_handling_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN `user` u"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON u.user_id = t.entry_by"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN surattugas st"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON st.counter = t.counter"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LEFT OUTER JOIN labor l"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ON l.labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WHERE (t.transaction_id = @transactionId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "transaction_id"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT t.transaction_id, t.slip_no, t.slip_retur, t.slip_upload, t.product_id, t"& _ 
                ".stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.veh"& _ 
                "icle_no, t.labor_id, t.unloading_cost_id, t.unloading_date, t.handling_cost_id,"& _ 
                " t.freight_cost_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.permit_no, t.do_no, t.transaction_type, t.vendor_"& _ 
                "id, format(t.send_weight, 0) AS send_weight, format(t.bruto_weight, 0) AS bruto"& _ 
                "_weight, format(t.tarra_weight, 0) AS tarra_weight, format(t.netto_weight, 0) AS"& _ 
                " netto_weight, t.notes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.driver, t.handling_quantity, t.freight_quantity,"& _ 
                " t.quantity, t.shrink, t.freight_price, t.unloading_price, t.unit_price, t.inven"& _ 
                "tory_value, t.cust_tax_id, t.curah_tax_id, t.uc_tax_id, t.fc_tax_id, t.delivery_"& _ 
                "status, t.block, t.payment_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.fc_payment_id, t.hc_payment_id, t.uc_pay"& _ 
                "ment_id, t.sync_status, t.company_id, t.entry_by, t.entry_date, t.modify_by, t.m"& _ 
                "odify_date, t.notim_status, t.truck_status, t.counter, DATE_FORMAT(t.transaction"& _ 
                "_date, '%d %b %Y') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AS transaction_date2, DATE_FORMAT(t.loading_date, "& _ 
                "'%d %b %Y') AS loading_date2, DATE_FORMAT(t.entry_date, '%d %b %Y %H:%i:%s') AS "& _ 
                "entry_date2, u.user_name, con.contract_no, v.vendor_name, 'IN' AS transaction_ty"& _ 
                "pe2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  con.po_no, s.stockpile_name, DATE_FORMAT(t.unloadi"& _ 
                "ng_date, '%d %b %Y') AS unloading_date2, vh.vehicle_name, f.freight_code, fc.pri"& _ 
                "ce AS freight_cost, uc.price AS unloading_cost, vhd.vendor_handling_code, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "vhc.price AS handling_price, sl.sales_no, cust.customer_name, st.no_surattugas, "& _ 
                "format(con.quantity, 0) AS balance, l.labor_name, t.transaction_in, t.transactio"& _ 
                "n_out, t.stockpile_id, t.slip, s.stockpile_address, f.freight_supplier, t.pecah_"& _ 
                "slip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.mutasi_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbang"& _ 
                "an t LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile_contract sc ON sc.stockpile_contra"& _ 
                "ct_id = t.stockpile_contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s ON s"& _ 
                ".stockpile_id = t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  contract con ON co"& _ 
                "n.contract_id = sc.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor v ON v.ven"& _ 
                "dor_id = t.vendor_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  unloading_cost uc ON uc.unlo"& _ 
                "ading_cost_id = t.unloading_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vehicle"& _ 
                " vh ON vh.vehicle_id = uc.vehicle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight_cos"& _ 
                "t fc ON fc.freight_cost_id = t.freight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "        freight f ON f.freight_id = fc.freight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "          shipment sh ON sh.shipment_id = t.shipment_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "            sales sl ON sl.sales_id = sh.sales_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "         stockpile s2 ON s2.stockpile_id = sl.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                  customer cust ON cust.customer_id = sl.customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                  vendor_handling_cost vhc ON vhc.handling_cost_id = t.handling_c"& _ 
                "ost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling vhd ON vhd.vendor_handling_id ="& _ 
                " vhc.vendor_handling_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  `user` u ON u.user_id = t.entry_by"& _ 
                " LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  surattugas st ON st.counter = t.counter LEFT O"& _ 
                "UTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  labor l ON l.labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (t.tr"& _ 
                "uck_status = 1) AND (t.stockpile_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (SELECT stockpile_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       FR"& _ 
                "OM      user_stockpile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       WHERE   (user_id = @userId))) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "  (t.truck_status = 1) AND (t.stockpile_contract_id = 0)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@userId"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT t.transaction_id, t.slip_no, t.slip_retur, t.slip_upload, t.product_id, t"& _ 
                ".stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.veh"& _ 
                "icle_no, t.labor_id, COALESCE(t.unloading_cost_id, 0) AS unloading_cost_id, t.unloading_date"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  COALESCE(t.handling_cost_id, 0) AS handling_cost_id, t.freight_co"& _ 
                "st_id, t.permit_no, t.do_no, t.transaction_type, t.vendor_id, FORMAT(t.send_weig"& _ 
                "ht, 0) AS send_weight, FORMAT(t.bruto_weight, 0) AS bruto_weight, FORMAT(t.tarra"& _ 
                "_weight, 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AS tarra_weight, FORMAT(t.netto_weight, 0) AS netto_"& _ 
                "weight, t.notes, t.driver, t.handling_quantity, t.freight_quantity, t.quantity, "& _ 
                "t.shrink, t.freight_price, t.unloading_price, t.unit_price, t.inventory_value, t"& _ 
                ".cust_tax_id, t.curah_tax_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  t.uc_tax_id, t.fc_tax_id, t.delivery_st"& _ 
                "atus, t.block, t.payment_id, t.fc_payment_id, t.hc_payment_id, t.uc_payment_id, "& _ 
                "t.sync_status, t.company_id, t.entry_by, t.entry_date, t.modify_by, t.modify_dat"& _ 
                "e, t.notim_status, t.truck_status, t.counter, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  DATE_FORMAT(t.transaction_date,"& _ 
                " '%d %b %Y') AS transaction_date2, DATE_FORMAT(t.loading_date, '%d %b %Y') AS lo"& _ 
                "ading_date2, DATE_FORMAT(t.entry_date, '%d %b %Y %H:%i:%s') AS entry_date2, u.us"& _ 
                "er_name, con.contract_no, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  v.vendor_name, 'IN' AS transaction_ty"& _ 
                "pe2, con.po_no, s.stockpile_name, DATE_FORMAT(t.unloading_date, '%d %b %Y') AS u"& _ 
                "nloading_date2, vh.vehicle_name, f.freight_code, fc.price AS freight_cost, uc.pr"& _ 
                "ice AS unloading_cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vhd.vendor_handling_code, vhc.price AS hand"& _ 
                "ling_price, sl.sales_no, cust.customer_name, st.no_surattugas, FORMAT(con.quanti"& _ 
                "ty, 0) AS balance, l.labor_name, t.transaction_in, t.transaction_out, t.stockpil"& _ 
                "e_id, t.slip, s.stockpile_address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  f.freight_supplier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan t L"& _ 
                "EFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile_contract sc ON sc.stockpile_contract_"& _ 
                "id = t.stockpile_contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s ON s.stock"& _ 
                "pile_id = t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  contract con ON con.cont"& _ 
                "ract_id = sc.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor v ON v.vendor_id ="& _ 
                " t.vendor_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  unloading_cost uc ON uc.unloading_cost_"& _ 
                "id = t.unloading_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vehicle vh ON vh.vehicle_"& _ 
                "id = uc.vehicle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight_cost fc ON fc.freight"& _ 
                "_cost_id = t.freight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  freight f ON f.freig"& _ 
                "ht_id = fc.freight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  shipment sh ON sh.shipment_"& _ 
                "id = t.shipment_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  sales sl ON sl.sales_id = sh.sa"& _ 
                "les_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  stockpile s2 ON s2.stockpile_id = sl.st"& _ 
                "ockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  customer cust ON cust.customer_id = "& _ 
                "sl.customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_handling_cost vhc ON vhc.h"& _ 
                "andling_cost_id = t.handling_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  vendor_ha"& _ 
                "ndling vhd ON vhd.vendor_handling_id = vhc.vendor_handling_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                `user` u ON u.user_id = t.entry_by LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "   surattugas st ON st.counter = t.counter LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  lab"& _ 
                "or l ON l.labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (t.truck_status = 1) AND (t.vehicle_"& _ 
                "no LIKE CONCAT('%', @vehicleNo, '%')) AND (t.stockpile_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            (SELECT stockpile_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       FROM      user_stockpile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                       WHERE   (user_id = @userId)))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@userId"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      INSERT INTO transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (stockpile_contract_id, transaction_date, loading_date, vehicle_no, labor_id, unloading_cost_id, handling_cost_id, freight_cost_id, permit_no, transaction_type, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, notes,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      driver, quantity, handling_quantity, shrink, delivery_status, block, entry_by, entry_date, truck_status, counter, transaction_in, stockpile_id, slip, mutasi_id, pecah_slip, ss_id, user_name, pic,pic_file_local, pic_truck,pic_truck_file_local)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      VALUES (@stockpileContractId, @transactionDate, @loadingDate, @vehicleNo, @laborId, @unloadingCostId, @handlingCostId, @freightCostId, @permitNo, 1, @vendorId, @sendWeight, @brutoWeight, @tarraWeight, @nettoWeight, @notes,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      @driver, @quantity, @handlingQuantity, @shrink, 0, @block, @entryBy, @entryDate, @truckStatus, @counter, @transactionIn, @stockpileId, @slip, @mutasiId, @split, @ssId, @userName, @pic,@pic_file_local, @picTruck,@pic_truck_file_local)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@stockpileContractId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@loadingDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@laborId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@unloadingCostId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@handlingCostId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@freightCostId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@permitNo"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vendorId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@sendWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@brutoWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tarraWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nettoWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@notes"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "notes"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@driver"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "driver"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@quantity"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "quantity"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@handlingQuantity"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@shrink"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "shrink"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@block"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "block"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entryBy"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entryDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@truckStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "truck_status"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@counter"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 15
            param.IsNullable = true
            param.SourceColumn = "counter"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionIn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "transaction_in"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@stockpileId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "stockpile_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@slip"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 20
            param.IsNullable = true
            param.SourceColumn = "slip"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@mutasiId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "mutasi_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@split"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "pecah_slip"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ssId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ss_id"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@userName"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "user_name"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pic"
            param.DbType = Global.System.Data.DbType.Binary
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.LongBlob
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "pic"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pic_file_local"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "pic_file_local"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@picTruck"
            param.DbType = Global.System.Data.DbType.Binary
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.LongBlob
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "pic_truck"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pic_truck_file_local"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "pic_truck_file_local"
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "INSERT INTO transaction_timbangan_rev"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  (send_weight, bruto_weight, tara"& _ 
                "_weight, netto_weight, shrink, driver, status, entry_by, entry_date, note, slip,"& _ 
                " vendor_id, stockpile_contract_id, pecah_slip)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES (@sendW, @brutoW, @taraW, @nettoW, @shrinkW, "& _ 
                "@driver, @status, @entryBy, @entryDate, @note, @slip, @vendorId, @stockpileContra"& _ 
                "ctId, @split)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@sendW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@brutoW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@taraW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "tara_weight"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nettoW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@shrinkW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "shrink"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@driver"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "driver"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@status"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "status"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entryBy"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entryDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@note"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 500
            param.IsNullable = true
            param.SourceColumn = "note"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@slip"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 30
            param.IsNullable = true
            param.SourceColumn = "slip"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vendorId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@stockpileContractId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@split"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "pecah_slip"
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT coalesce(COUNT(1), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (ss_id = @ssId) AND (truck_status = 1)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ssId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ss_id"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT coalesce(COUNT(1), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (ss_id = @ssId) AND (truck_status = 2)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ssId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ss_id"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT coalesce(COUNT(*), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan_rev"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (slip = @slip)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@slip"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 30
            param.IsNullable = true
            param.SourceColumn = "slip"
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT coalesce(COUNT(1), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (counter = @counter) AND (truck_status = 2)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@counter"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 15
            param.IsNullable = true
            param.SourceColumn = "counter"
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT coalesce(COUNT(1), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (counter = @counter) AND (truck_status = 1)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@counter"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 15
            param.IsNullable = true
            param.SourceColumn = "counter"
            Me._commandCollection(13).Parameters.Add(param)
            Me._commandCollection(14) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT coalesce(COUNT(transaction_id), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                " (vehicle_no = @vehicleNo) AND (truck_status = 1)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(14).Parameters.Add(param)
            Me._commandCollection(15) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT coalesce(COUNT(t.transaction_id), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   transaction_timbangan t LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             s"& _ 
                "tockpile_contract sc ON sc.stockpile_contract_id = t.stockpile_contract_id LEFT "& _ 
                "OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             stockpile s ON s.stockpile_id = t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             contr"& _ 
                "act con ON con.contract_id = sc.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vendor v ON v.vendor_id = t.vendor_id LEFT "& _ 
                "OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             unloading_cost uc ON uc.unloading_cost_id = t.unloading_cost_id LE"& _ 
                "FT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vehicle vh ON vh.vehicle_id = uc.vehicle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "             freight_cost fc ON fc.freight_cost_id = t.freight_cost_id LEFT OUTER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             freight f ON f.freight_id = fc.freight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             sh"& _ 
                "ipment sh ON sh.shipment_id = t.shipment_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             sales sl ON sl.sales_id = sh.sales_id LEFT"& _ 
                " OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             stockpile s2 ON s2.stockpile_id = sl.stockpile_id LEFT OUTER JO"& _ 
                "IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             customer cust ON cust.customer_id = sl.customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             ve"& _ 
                "ndor_handling_cost vhc ON vhc.handling_cost_id = t.handling_cost_id LEFT OUTER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vendor_handling vhd ON vhd.vendor_handling_id = vhc.vendor_handli"& _ 
                "ng_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             `user` u ON u.user_id = t.entry_by LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             surattugas st "& _ 
                "ON st.counter = t.counter LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             labor l ON l.labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (t.transaction_da"& _ 
                "te BETWEEN @transactionDate1 AND @transactionDate2) AND (t.vehicle_no LIKE CONCA"& _ 
                "T('%', @vehicleNo, '%'))"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate1"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate2"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(15).Parameters.Add(param)
            Me._commandCollection(16) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT coalesce(COUNT(transaction_id), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                " (vehicle_no LIKE CONCAT('%', @vehicleNo, '%')) AND (truck_status = 1)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(16).Parameters.Add(param)
            Me._commandCollection(17) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "select count(1) from transaction_timbangan where permit_no = @permitNo"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@permitNo"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            Me._commandCollection(17).Parameters.Add(param)
            Me._commandCollection(18) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT MAX(coalesce(RIGHT(slip, 3), 0)) AS slip"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE  (MONTH(transaction_date) = MONTH(@trxDate)) AND (YEAR(transaction_date) = "& _ 
                "YEAR(@trxDate)) AND (day(transaction_date) = day(@trxDate))"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@trxDate"
            param.DbType = Global.System.Data.DbType.[Date]
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(18).Parameters.Add(param)
            Me._commandCollection(19) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT coalesce(SUM(t.netto_weight), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   transaction_timbangan t LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             st"& _ 
                "ockpile_contract sc ON sc.stockpile_contract_id = t.stockpile_contract_id LEFT O"& _ 
                "UTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             stockpile s ON s.stockpile_id = t.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             cont"& _ 
                "ract con ON con.contract_id = sc.contract_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vendor v ON v.vendor_id = t.vendor"& _ 
                "_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             unloading_cost uc ON uc.unloading_cost_id = t.unloading_cost"& _ 
                "_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vehicle vh ON vh.vehicle_id = uc.vehicle_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             f"& _ 
                "reight_cost fc ON fc.freight_cost_id = t.freight_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             freight f ON f.f"& _ 
                "reight_id = fc.freight_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             shipment sh ON sh.shipment_id = t.shipment_"& _ 
                "id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             sales sl ON sl.sales_id = sh.sales_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "      stockpile s2 ON s2.stockpile_id = sl.stockpile_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             customer cust ON cust"& _ 
                ".customer_id = sl.customer_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vendor_handling_cost vhc ON vhc.handling_cos"& _ 
                "t_id = t.handling_cost_id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             vendor_handling vhd ON vhd.vendor_handling_"& _ 
                "id = vhc.vendor_handling_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             `user` u ON u.user_id = t.entry_by LEFT OUTER"& _ 
                " JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             surattugas st ON st.counter = t.counter LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             labor l ON l"& _ 
                ".labor_id = t.labor_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (t.transaction_date BETWEEN @transactionDate1 AND @tr"& _ 
                "ansactionDate2) AND (t.vehicle_no LIKE CONCAT('%', @vehicleNo, '%'))"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate1"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionDate2"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicleNo"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._commandCollection(19).Parameters.Add(param)
            Me._commandCollection(20) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "UPDATE transaction_timbangan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET       tarra_weight = @tarraWeight, netto_weight"& _ 
                " = @nettoWeight, quantity = @quantity, handling_quantity = @handlingQuantity, sh"& _ 
                "rink = @shrink, truck_status = 2, transaction_out = @transactionOut, sync_status"& _ 
                " = @syncStatus, send_weight = @sendWeight"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (transaction_id = @transactionId)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tarraWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nettoWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@quantity"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "quantity"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@handlingQuantity"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@shrink"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "shrink"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionOut"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "transaction_out"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@syncStatus"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@sendWeight"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            Me._commandCollection(20).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@transactionId"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "transaction_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(20).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As syririaDataSet.trxDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBybetweenTransactionDate(ByVal dataTable As syririaDataSet.trxDataTable, ByVal transactionDate1 As Global.System.Nullable(Of Date), ByVal transactionDate2 As Global.System.Nullable(Of Date), ByVal vehicleNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (transactionDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(transactionDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (transactionDate2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(transactionDate2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vehicleNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(vehicleNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBybetweenTransactionDate(ByVal transactionDate1 As Global.System.Nullable(Of Date), ByVal transactionDate2 As Global.System.Nullable(Of Date), ByVal vehicleNo As String) As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (transactionDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(transactionDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (transactionDate2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(transactionDate2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vehicleNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(vehicleNo,String)
            End If
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBycounterSuratTugas(ByVal dataTable As syririaDataSet.trxDataTable, ByVal counter As String, ByVal userId As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (counter Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(counter,String)
            End If
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBycounterSuratTugas(ByVal counter As String, ByVal userId As Global.System.Nullable(Of Integer)) As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (counter Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(counter,String)
            End If
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBytiketAntrian(ByVal dataTable As syririaDataSet.trxDataTable, ByVal ssId As Global.System.Nullable(Of Integer), ByVal userId As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ssId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ssId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBytiketAntrian(ByVal ssId As Global.System.Nullable(Of Integer), ByVal userId As Global.System.Nullable(Of Integer)) As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ssId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ssId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBytransactionId(ByVal dataTable As syririaDataSet.trxDataTable, ByVal transactionId As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(transactionId,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBytransactionId(ByVal transactionId As Integer) As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(transactionId,Integer)
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBytruckStatus(ByVal dataTable As syririaDataSet.trxDataTable, ByVal userId As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBytruckStatus(ByVal userId As Global.System.Nullable(Of Integer)) As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByvehicleNo(ByVal dataTable As syririaDataSet.trxDataTable, ByVal vehicleNo As String, ByVal userId As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (vehicleNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(vehicleNo,String)
            End If
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByvehicleNo(ByVal vehicleNo As String, ByVal userId As Global.System.Nullable(Of Integer)) As syririaDataSet.trxDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (vehicleNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(vehicleNo,String)
            End If
            If (userId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(userId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As syririaDataSet.trxDataTable = New syririaDataSet.trxDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertQuerytransaction(ByVal stockpileContractId As Global.System.Nullable(Of Integer), ByVal transactionDate As Global.System.Nullable(Of Date), ByVal loadingDate As Global.System.Nullable(Of Date), ByVal vehicleNo As String, ByVal laborId As Global.System.Nullable(Of Integer), ByVal unloadingCostId As Global.System.Nullable(Of Integer), ByVal handlingCostId As Global.System.Nullable(Of Integer), ByVal freightCostId As Global.System.Nullable(Of Integer), ByVal permitNo As String, ByVal vendorId As Global.System.Nullable(Of Integer), ByVal sendWeight As Global.System.Nullable(Of Decimal), ByVal brutoWeight As Global.System.Nullable(Of Decimal), ByVal tarraWeight As Global.System.Nullable(Of Decimal), ByVal nettoWeight As Global.System.Nullable(Of Decimal), ByVal notes As String, ByVal driver As String, ByVal quantity As Global.System.Nullable(Of Decimal), ByVal handlingQuantity As Global.System.Nullable(Of Decimal), ByVal shrink As Global.System.Nullable(Of Decimal), ByVal block As String, ByVal entryBy As Global.System.Nullable(Of Integer), ByVal entryDate As Global.System.Nullable(Of Date), ByVal truckStatus As Integer, ByVal counter As String, ByVal transactionIn As Global.System.Nullable(Of Date), ByVal stockpileId As Global.System.Nullable(Of Integer), ByVal slip As String, ByVal mutasiId As Global.System.Nullable(Of Integer), ByVal split As Global.System.Nullable(Of Integer), ByVal ssId As Global.System.Nullable(Of Integer), ByVal userName As String, ByVal pic() As Byte, ByVal pic_file_local As String, ByVal picTruck() As Byte, ByVal pic_truck_file_local As String) As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(7)
            If (stockpileContractId.HasValue = true) Then
                command.Parameters(0).Value = CType(stockpileContractId.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (transactionDate.HasValue = true) Then
                command.Parameters(1).Value = CType(transactionDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (loadingDate.HasValue = true) Then
                command.Parameters(2).Value = CType(loadingDate.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (vehicleNo Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(vehicleNo,String)
            End If
            If (laborId.HasValue = true) Then
                command.Parameters(4).Value = CType(laborId.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (unloadingCostId.HasValue = true) Then
                command.Parameters(5).Value = CType(unloadingCostId.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (handlingCostId.HasValue = true) Then
                command.Parameters(6).Value = CType(handlingCostId.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (freightCostId.HasValue = true) Then
                command.Parameters(7).Value = CType(freightCostId.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (permitNo Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(permitNo,String)
            End If
            If (vendorId.HasValue = true) Then
                command.Parameters(9).Value = CType(vendorId.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (sendWeight.HasValue = true) Then
                command.Parameters(10).Value = CType(sendWeight.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (brutoWeight.HasValue = true) Then
                command.Parameters(11).Value = CType(brutoWeight.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (tarraWeight.HasValue = true) Then
                command.Parameters(12).Value = CType(tarraWeight.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (nettoWeight.HasValue = true) Then
                command.Parameters(13).Value = CType(nettoWeight.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (notes Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(notes,String)
            End If
            If (driver Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(driver,String)
            End If
            If (quantity.HasValue = true) Then
                command.Parameters(16).Value = CType(quantity.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (handlingQuantity.HasValue = true) Then
                command.Parameters(17).Value = CType(handlingQuantity.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (shrink.HasValue = true) Then
                command.Parameters(18).Value = CType(shrink.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (block Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(block,String)
            End If
            If (entryBy.HasValue = true) Then
                command.Parameters(20).Value = CType(entryBy.Value,Integer)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (entryDate.HasValue = true) Then
                command.Parameters(21).Value = CType(entryDate.Value,Date)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            command.Parameters(22).Value = CType(truckStatus,Integer)
            If (counter Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(counter,String)
            End If
            If (transactionIn.HasValue = true) Then
                command.Parameters(24).Value = CType(transactionIn.Value,Date)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (stockpileId.HasValue = true) Then
                command.Parameters(25).Value = CType(stockpileId.Value,Integer)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("slip")
            Else
                command.Parameters(26).Value = CType(slip,String)
            End If
            If (mutasiId.HasValue = true) Then
                command.Parameters(27).Value = CType(mutasiId.Value,Integer)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (split.HasValue = true) Then
                command.Parameters(28).Value = CType(split.Value,Integer)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ssId.HasValue = true) Then
                command.Parameters(29).Value = CType(ssId.Value,Integer)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (userName Is Nothing) Then
                command.Parameters(30).Value = Global.System.DBNull.Value
            Else
                command.Parameters(30).Value = CType(userName,String)
            End If
            If (pic Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(pic,Byte())
            End If
            If (pic_file_local Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(pic_file_local,String)
            End If
            If (picTruck Is Nothing) Then
                command.Parameters(33).Value = Global.System.DBNull.Value
            Else
                command.Parameters(33).Value = CType(picTruck,Byte())
            End If
            If (pic_truck_file_local Is Nothing) Then
                command.Parameters(34).Value = Global.System.DBNull.Value
            Else
                command.Parameters(34).Value = CType(pic_truck_file_local,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertQuerytransactionrev(ByVal sendW As Global.System.Nullable(Of Integer), ByVal brutoW As Global.System.Nullable(Of Integer), ByVal taraW As Global.System.Nullable(Of Integer), ByVal nettoW As Global.System.Nullable(Of Integer), ByVal shrinkW As Global.System.Nullable(Of Integer), ByVal driver As String, ByVal status As Global.System.Nullable(Of Integer), ByVal entryBy As String, ByVal entryDate As Global.System.Nullable(Of Date), ByVal note As String, ByVal slip As String, ByVal vendorId As Global.System.Nullable(Of Integer), ByVal stockpileContractId As Global.System.Nullable(Of Integer), ByVal split As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(8)
            If (sendW.HasValue = true) Then
                command.Parameters(0).Value = CType(sendW.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (brutoW.HasValue = true) Then
                command.Parameters(1).Value = CType(brutoW.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (taraW.HasValue = true) Then
                command.Parameters(2).Value = CType(taraW.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (nettoW.HasValue = true) Then
                command.Parameters(3).Value = CType(nettoW.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (shrinkW.HasValue = true) Then
                command.Parameters(4).Value = CType(shrinkW.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (driver Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(driver,String)
            End If
            If (status.HasValue = true) Then
                command.Parameters(6).Value = CType(status.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (entryBy Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(entryBy,String)
            End If
            If (entryDate.HasValue = true) Then
                command.Parameters(8).Value = CType(entryDate.Value,Date)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (note Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(note,String)
            End If
            If (slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("slip")
            Else
                command.Parameters(10).Value = CType(slip,String)
            End If
            If (vendorId.HasValue = true) Then
                command.Parameters(11).Value = CType(vendorId.Value,Integer)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (stockpileContractId.HasValue = true) Then
                command.Parameters(12).Value = CType(stockpileContractId.Value,Integer)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (split.HasValue = true) Then
                command.Parameters(13).Value = CType(split.Value,Integer)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycekAntrianKeluar(ByVal ssId As Global.System.Nullable(Of Integer)) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(9)
            If (ssId.HasValue = true) Then
                command.Parameters(0).Value = CType(ssId.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycekAntrianTerpakai(ByVal ssId As Global.System.Nullable(Of Integer)) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(10)
            If (ssId.HasValue = true) Then
                command.Parameters(0).Value = CType(ssId.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycekRevisiSlip(ByVal slip As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(11)
            If (slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("slip")
            Else
                command.Parameters(0).Value = CType(slip,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycekSuratTugas(ByVal counter As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(12)
            If (counter Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(counter,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycekSuratTugasKeluar(ByVal counter As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(13)
            If (counter Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(counter,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycheckTruckIn(ByVal vehicleNo As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(14)
            If (vehicleNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(vehicleNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQueryCountMobil(ByVal transactionDate1 As Global.System.Nullable(Of Date), ByVal transactionDate2 As Global.System.Nullable(Of Date), ByVal vehicleNo As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(15)
            If (transactionDate1.HasValue = true) Then
                command.Parameters(0).Value = CType(transactionDate1.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (transactionDate2.HasValue = true) Then
                command.Parameters(1).Value = CType(transactionDate2.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vehicleNo Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(vehicleNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerycounttruck(ByVal vehicleNo As String) As Object
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(16)
            If (vehicleNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(vehicleNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerypermitNo(ByVal permitNo As String) As Global.System.Nullable(Of Long)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(17)
            If (permitNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(permitNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerySlipTimbang(ByVal trxDate As Date) As String
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(18)
            command.Parameters(0).Value = CType(trxDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,String)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuerySumNetto(ByVal transactionDate1 As Global.System.Nullable(Of Date), ByVal transactionDate2 As Global.System.Nullable(Of Date), ByVal vehicleNo As String) As Global.System.Nullable(Of Decimal)
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(19)
            If (transactionDate1.HasValue = true) Then
                command.Parameters(0).Value = CType(transactionDate1.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (transactionDate2.HasValue = true) Then
                command.Parameters(1).Value = CType(transactionDate2.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vehicleNo Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(vehicleNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateQuerytransaction(ByVal tarraWeight As Global.System.Nullable(Of Decimal), ByVal nettoWeight As Global.System.Nullable(Of Decimal), ByVal quantity As Global.System.Nullable(Of Decimal), ByVal handlingQuantity As Global.System.Nullable(Of Decimal), ByVal shrink As Global.System.Nullable(Of Decimal), ByVal transactionOut As Global.System.Nullable(Of Date), ByVal syncStatus As Object, ByVal sendWeight As Global.System.Nullable(Of Decimal), ByVal transactionId As Integer) As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(20)
            If (tarraWeight.HasValue = true) Then
                command.Parameters(0).Value = CType(tarraWeight.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (nettoWeight.HasValue = true) Then
                command.Parameters(1).Value = CType(nettoWeight.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (quantity.HasValue = true) Then
                command.Parameters(2).Value = CType(quantity.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (handlingQuantity.HasValue = true) Then
                command.Parameters(3).Value = CType(handlingQuantity.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (shrink.HasValue = true) Then
                command.Parameters(4).Value = CType(shrink.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (transactionOut.HasValue = true) Then
                command.Parameters(5).Value = CType(transactionOut.Value,Date)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (syncStatus Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(syncStatus,Object)
            End If
            If (sendWeight.HasValue = true) Then
                command.Parameters(7).Value = CType(sendWeight.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            command.Parameters(8).Value = CType(transactionId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
