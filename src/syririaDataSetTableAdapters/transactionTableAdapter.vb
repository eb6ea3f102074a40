Option Strict Off
Option Explicit On

Namespace syririaDataSetTableAdapters
    
    Partial Public Class transactionTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Builds the MySqlDataAdapter that moves rows of the transaction DataTable to and from
        ''' MySQL. It first sets up the table and column mapping, then a DELETE, an INSERT and an
        ''' UPDATE command, each bound to row columns through SourceColumn. The three commands list
        ''' the same 49 non-key columns in one order. DELETE and UPDATE both check every one of
        ''' those columns against the value it had when loaded, so through this adapter a row
        ''' changed in the database by someone else is neither overwritten nor deleted. Under Just
        ''' My Code, DebuggerNonUserCode makes the debugger step over this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Assigning a new adapter discards whatever _adapter held before, along with its
            ' mappings and commands, so after this method only the configuration built below is in
            ' effect. This has to come first: every later statement reaches the adapter through
            ' _adapter and would throw a NullReferenceException if the field were still Nothing.
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            ' The mapping object is filled completely and only then handed to the adapter further
            ' down. By that point it holds all 50 column entries: the key plus 49 data columns.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' "Table" is the name DbDataAdapter gives the first result set when Fill is called
            ' without a source table name. This mapping routes that result into the DataTable
            ' named "transaction".
            tableMapping.SourceTable = "Table"
            ' DataSetTable is the TableName the adapter looks for in the DataSet passed to Fill or
            ' Update. The adapter's default MissingSchemaAction is Add, so a Fill into a DataSet
            ' that lacks this table creates a new table under this name rather than failing.
            tableMapping.DataSetTable = "transaction"
            ' The column mappings are one to one, with the same name on both sides. The second
            ' argument is the DataTable column name. It must match the SourceColumn used by the
            ' parameters below, because those read the row by that name.
            tableMapping.ColumnMappings.Add("transaction_id", "transaction_id")
            ' The 49 entries from slip_no to notim_status follow the same order used by the DELETE
            ' WHERE clause, the INSERT column list and the UPDATE SET list. The order of mappings
            ' does not choose a parameter number; the parameter names and their places in the
            ' command text do. Keeping one order everywhere is what lets the @p numbering formulas
            ' in the command comments be checked by counting.
            tableMapping.ColumnMappings.Add("slip_no", "slip_no")
            tableMapping.ColumnMappings.Add("slip_retur", "slip_retur")
            tableMapping.ColumnMappings.Add("slip_upload", "slip_upload")
            tableMapping.ColumnMappings.Add("product_id", "product_id")
            tableMapping.ColumnMappings.Add("stockpile_contract_id", "stockpile_contract_id")
            tableMapping.ColumnMappings.Add("shipment_id", "shipment_id")
            ' transaction_date, loading_date and unloading_date are the three columns the commands
            ' send as Date, yet they are mapped no differently from the rest. A column mapping
            ' only pairs names; it converts no types.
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
            ' send_weight opens the run of twelve columns that every command sends as exact
            ' decimals. These are the four weights, then handling_quantity, freight_quantity,
            ' quantity, shrink, freight_price, unloading_price, unit_price and inventory_value.
            tableMapping.ColumnMappings.Add("send_weight", "send_weight")
            tableMapping.ColumnMappings.Add("bruto_weight", "bruto_weight")
            tableMapping.ColumnMappings.Add("tarra_weight", "tarra_weight")
            tableMapping.ColumnMappings.Add("netto_weight", "netto_weight")
            ' notes and driver belong to the eight columns the commands send as VarChar text,
            ' together with slip_no, slip_retur, vehicle_no, permit_no, do_no and block. Every
            ' other column goes out as a number, a date or a date and time.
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
            ' The four tax id columns, cust_tax_id, curah_tax_id, uc_tax_id and fc_tax_id, are
            ' sent as Int32 in every command. So are the four payment id columns mapped a few
            ' entries below.
            tableMapping.ColumnMappings.Add("curah_tax_id", "curah_tax_id")
            tableMapping.ColumnMappings.Add("uc_tax_id", "uc_tax_id")
            tableMapping.ColumnMappings.Add("fc_tax_id", "fc_tax_id")
            tableMapping.ColumnMappings.Add("delivery_status", "delivery_status")
            tableMapping.ColumnMappings.Add("block", "block")
            tableMapping.ColumnMappings.Add("payment_id", "payment_id")
            tableMapping.ColumnMappings.Add("fc_payment_id", "fc_payment_id")
            tableMapping.ColumnMappings.Add("hc_payment_id", "hc_payment_id")
            tableMapping.ColumnMappings.Add("uc_payment_id", "uc_payment_id")
            ' sync_status is mapped and written like any other column. The UPDATE SET list writes
            ' it back from the row's current value on every save, whether or not it was edited.
            tableMapping.ColumnMappings.Add("sync_status", "sync_status")
            tableMapping.ColumnMappings.Add("company_id", "company_id")
            tableMapping.ColumnMappings.Add("entry_by", "entry_by")
            tableMapping.ColumnMappings.Add("entry_date", "entry_date")
            tableMapping.ColumnMappings.Add("modify_by", "modify_by")
            tableMapping.ColumnMappings.Add("modify_date", "modify_date")
            ' A new column has to be added in five places that change together: its mapping here,
            ' a flag and value pair in the DELETE, a value in the INSERT, a SET value in the
            ' UPDATE, and a flag and value pair in the UPDATE WHERE. In the UPDATE the key sits at
            ' @p50, directly after the 49 SET values. A 50th column appended at the end would
            ' therefore move the key to @p51 and push every UPDATE WHERE parameter up by one
            ' number.
            tableMapping.ColumnMappings.Add("notim_status", "notim_status")
            ' Without this mapping, Fill and Update would look for a DataTable called "Table"
            ' instead of "transaction".
            Me._adapter.TableMappings.Add(tableMapping)
            ' The table name is written in backticks in all three statements, since transaction is
            ' also a MySQL keyword.
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand()
            ' The DELETE, INSERT and UPDATE commands all take this TableAdapter's Connection as it
            ' stands when the adapter is built.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes only when every one of the 49 non-key columns still equals the value read
            ' when the row was filled. If the row was changed or deleted in the database
            ' meanwhile, nothing matches and 0 rows are affected. By default DbDataAdapter.Update
            ' then raises a DBConcurrencyException for that row, and the database row stays as it
            ' is. Each column appears as (@flag = 1 AND col IS NULL) OR (col = @value).
            ' transaction_id is compared directly, with no null branch, so it must never be null.
            ' Parameter count: 1 key + 49 columns x 2 = 99. For the n-th column in this order, the
            ' flag is @p(2n) and the value is @p(2n+1). Example: slip_no (n = 1) uses @p2 and @p3,
            ' and notim_status (n = 49) uses @p98 and @p99.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `transaction` WHERE ((`transaction_id` = @p1) AND ((@p2 = 1 AND `sl" & _
                "ip_no` IS NULL) OR (`slip_no` = @p3)) AND ((@p4 = 1 AND `slip_retur` IS NULL) OR" & _
                " (`slip_retur` = @p5)) AND ((@p6 = 1 AND `slip_upload` IS NULL) OR (`slip_upload" & _
                "` = @p7)) AND ((@p8 = 1 AND `product_id` IS NULL) OR (`product_id` = @p9)) AND (" & _
                "(@p10 = 1 AND `stockpile_contract_id` IS NULL) OR (`stockpile_contract_id` = @p1" & _
                "1)) AND ((@p12 = 1 AND `shipment_id` IS NULL) OR (`shipment_id` = @p13)) AND ((@p" & _
                "14 = 1 AND `transaction_date` IS NULL) OR (`transaction_date` = @p15)) AND ((@p16" & _
                " = 1 AND `loading_date` IS NULL) OR (`loading_date` = @p17)) AND ((@p18 = 1 AND `" & _
                "vehicle_no` IS NULL) OR (`vehicle_no` = @p19)) AND ((@p20 = 1 AND `labor_id` IS " & _
                "NULL) OR (`labor_id` = @p21)) AND ((@p22 = 1 AND `unloading_cost_id` IS NULL) OR" & _
                " (`unloading_cost_id` = @p23)) AND ((@p24 = 1 AND `unloading_date` IS NULL) OR (`" & _
                "unloading_date` = @p25)) AND ((@p26 = 1 AND `handling_cost_id` IS NULL) OR (`hand" & _
                "ling_cost_id` = @p27)) AND ((@p28 = 1 AND `freight_cost_id` IS NULL) OR (`freigh" & _
                "t_cost_id` = @p29)) AND ((@p30 = 1 AND `permit_no` IS NULL) OR (`permit_no` = @p" & _
                "31)) AND ((@p32 = 1 AND `do_no` IS NULL) OR (`do_no` = @p33)) AND ((@p34 = 1 AND " & _
                "`transaction_type` IS NULL) OR (`transaction_type` = @p35)) AND ((@p36 = 1 AND `v" & _
                "endor_id` IS NULL) OR (`vendor_id` = @p37)) AND ((@p38 = 1 AND `send_weight` IS " & _
                "NULL) OR (`send_weight` = @p39)) AND ((@p40 = 1 AND `bruto_weight` IS NULL) OR (`" & _
                "bruto_weight` = @p41)) AND ((@p42 = 1 AND `tarra_weight` IS NULL) OR (`tarra_weig" & _
                "ht` = @p43)) AND ((@p44 = 1 AND `netto_weight` IS NULL) OR (`netto_weight` = @p45" & _
                ")) AND ((@p46 = 1 AND `notes` IS NULL) OR (`notes` = @p47)) AND ((@p48 = 1 AND `d" & _
                "river` IS NULL) OR (`driver` = @p49)) AND ((@p50 = 1 AND `handling_quantity` IS N" & _
                "ULL) OR (`handling_quantity` = @p51)) AND ((@p52 = 1 AND `freight_quantity` IS NU" & _
                "LL) OR (`freight_quantity` = @p53)) AND ((@p54 = 1 AND `quantity` IS NULL) OR (`q" & _
                "uantity` = @p55)) AND ((@p56 = 1 AND `shrink` IS NULL) OR (`shrink` = @p57)) AND " & _
                "((@p58 = 1 AND `freight_price` IS NULL) OR (`freight_price` = @p59)) AND ((@p60 " & _
                "= 1 AND `unloading_price` IS NULL) OR (`unloading_price` = @p61)) AND ((@p62 = 1 " & _
                "AND `unit_price` IS NULL) OR (`unit_price` = @p63)) AND ((@p64 = 1 AND `inventory" & _
                "_value` IS NULL) OR (`inventory_value` = @p65)) AND ((@p66 = 1 AND `cust_tax_id`" & _
                " IS NULL) OR (`cust_tax_id` = @p67)) AND ((@p68 = 1 AND `curah_tax_id` IS NULL) O" & _
                "R (`curah_tax_id` = @p69)) AND ((@p70 = 1 AND `uc_tax_id` IS NULL) OR (`uc_tax_i" & _
                "d` = @p71)) AND ((@p72 = 1 AND `fc_tax_id` IS NULL) OR (`fc_tax_id` = @p73)) AND " & _
                "((@p74 = 1 AND `delivery_status` IS NULL) OR (`delivery_status` = @p75)) AND ((@p" & _
                "76 = 1 AND `block` IS NULL) OR (`block` = @p77)) AND ((@p78 = 1 AND `payment_id`" & _
                " IS NULL) OR (`payment_id` = @p79)) AND ((@p80 = 1 AND `fc_payment_id` IS NULL) O" & _
                "R (`fc_payment_id` = @p81)) AND ((@p82 = 1 AND `hc_payment_id` IS NULL) OR (`hc_p" & _
                "ayment_id` = @p83)) AND ((@p84 = 1 AND `uc_payment_id` IS NULL) OR (`uc_payment_i" & _
                "d` = @p85)) AND ((@p86 = 1 AND `sync_status` IS NULL) OR (`sync_status` = @p87)) " & _
                "AND ((@p88 = 1 AND `company_id` IS NULL) OR (`company_id` = @p89)) AND ((@p90 = 1" & _
                " AND `entry_by` IS NULL) OR (`entry_by` = @p91)) AND ((@p92 = 1 AND `entry_date` " & _
                "IS NULL) OR (`entry_date` = @p93)) AND ((@p94 = 1 AND `modify_by` IS NULL) OR (`m" & _
                "odify_by` = @p95)) AND ((@p96 = 1 AND `modify_date` IS NULL) OR (`modify_date` = " & _
                "@p97)) AND ((@p98 = 1 AND `notim_status` IS NULL) OR (`notim_status` = @p99)))"
            ' The text is sent as an SQL statement, not as the name of a stored procedure.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The one variable param is reused for every parameter in this method: 99 for the
            ' DELETE, 49 for the INSERT and 148 for the UPDATE, 296 in total. Each block creates a
            ' new object, fills it and adds it. The collection keeps a reference to that object,
            ' so pointing param at the next new one leaves the added one intact.
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            ' ParameterName ties this object, by name, to the @p1 placeholder in the DELETE text.
            ' The numbering restarts in each command: @p1 here is transaction_id, while @p1 in the
            ' INSERT and in the UPDATE is slip_no. A parameter serves only the command whose
            ' collection it is added to.
            param.ParameterName = "@p1"
            ' The key is sent as a 32-bit integer, the same type as the UPDATE key @p50. Every
            ' parameter in this method sets both DbType and MySqlDbType, and the two always name
            ' the same kind: Int32 with Int32, String with VarChar, Decimal with NewDecimal, SByte
            ' with Byte, Date with Date, and DateTime with DateTime.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            ' IsNullable is true on every parameter in this method, including the key and the 0 or
            ' 1 flags. It therefore does not tell apart the columns that may hold DBNull from
            ' those that may not.
            param.IsNullable = true
            ' SourceColumn names the row column the adapter reads during Update. Each mapping
            ' above has the same name on both sides, so transaction_id here resolves to the
            ' DataTable column of the same name.
            param.SourceColumn = "transaction_id"
            ' Original, not Current. A row marked for deletion has no Current version, and reading
            ' it throws, so every DELETE parameter must read Original. It also means the WHERE
            ' clause looks for the row as it was loaded, not as it was edited in memory.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            ' The key is the first object in the collection, but it is bound to the statement by
            ' its @p1 name, not by its position. The WHERE clause names 99 placeholders, so each
            ' of the 99 parameters must be present under its exact name for the statement to bind.
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' A new object for @p2. Without this New, the assignments that follow would overwrite
            ' the key parameter that is already in the collection.
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' @p2 and @p3 form the pair for slip_no, column 1 of the 49. The flag is at 2 x 1 = 2
            ' and the value at 2 x 1 + 1 = 3. Every later DELETE pair follows the same
            ' even-then-odd pattern, up to @p98 and @p99.
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            ' The flag and the value both name slip_no; only SourceColumnNullMapping tells them
            ' apart. Both read Original. So if slip_no was null when loaded and then set in
            ' memory, the DELETE still tests slip_no IS NULL, which is the state the database had.
            param.SourceColumn = "slip_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            ' This is the first of two WHERE parameters per column. Because
            ' SourceColumnNullMapping is set, the adapter does not send the column value here. It
            ' sends 1 when the original value is DBNull and 0 otherwise, which is why every such
            ' flag is Int32 whatever the column type is. Example: if slip_no was loaded as null,
            ' then @p2 = 1 and @p3 = DBNull, so the test reduces to slip_no IS NULL. If slip_no
            ' was loaded as "S-001", then @p2 = 0, and only slip_no = 'S-001' can match. Without
            ' the flag, a null original would be compared with = NULL, which is never true in SQL,
            ' so a row with any null column could never be deleted.
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Another new object. Reusing the variable without New here would turn the flag just
            ' added into a VarChar value parameter and leave @p3 unbound.
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            ' Take slip_no loaded as "S-001" while the database now holds NULL. Flag 0 makes the
            ' first branch false, and NULL = 'S-001' is unknown rather than true, so the row is
            ' not matched. A value cleared elsewhere therefore counts as a change, just like an
            ' edited one.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' slip_retur is column 2, so its flag is @p4 (2 x 2) and its value @p5. If it was
            ' loaded as null, @p4 = 1 and @p5 carries DBNull. If it held text, @p4 = 0 and @p5
            ' carries that text.
            param.ParameterName = "@p4"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_retur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p5"
            ' The original slip_retur is sent as VarChar text and compared with the stored column
            ' by =. The match therefore follows MySQL's string comparison rules for that column,
            ' not .NET string equality.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_retur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' slip_upload is column 3: flag @p6 = 2 x 3, value @p7. It is the first numeric column
            ' in the WHERE clause, but its flag is built exactly like the flags of the two text
            ' columns before it.
            param.ParameterName = "@p6"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_upload"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p7"
            ' slip_upload is an Int32, while slip_no and slip_retur are compared as VarChar
            ' strings.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_upload"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p8"
            ' product_id is column 4: flag @p8 = 2 x 4, value @p9. Suppose product_id was loaded
            ' as 12. Then @p8 = 0 and @p9 = 12, and the row matches only while product_id in the
            ' database is still 12.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "product_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p9"
            ' Like every column whose name ends in _id, product_id is sent as a 32-bit integer.
            ' Its values therefore lie between -2,147,483,648 and 2,147,483,647.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "product_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' stockpile_contract_id is column 5: flag @p10, value @p11. In the DELETE text that
            ' value placeholder is split across two string pieces, "@p1" and "1))". When searching
            ' or editing the text, a placeholder name may be broken at a line join like this one.
            param.ParameterName = "@p10"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p11"
            ' The original stockpile_contract_id is compared as an integer. It must equal the
            ' stored value exactly, unless both are null, in which case the flag branch matches
            ' instead.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' shipment_id is column 6: flag @p12, value @p13. If shipment_id was loaded as DBNull,
            ' then @p12 = 1 and @p13 = DBNull. If a shipment was assigned to the row elsewhere in
            ' the meantime, shipment_id IS NULL is false, so the DELETE affects 0 rows.
            param.ParameterName = "@p12"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shipment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p13"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shipment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' transaction_date is column 7: flag @p14, value @p15. The flag is Int32 like every
            ' flag, while the value just below is sent as a Date.
            param.ParameterName = "@p14"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p15"
            ' transaction_date is sent as a Date, so the check compares calendar days.
            ' loading_date and unloading_date below are typed the same way.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p16"
            ' loading_date is column 8: flag @p16, value @p17. In the text, "@p16" is joined to "
            ' = 1" across a string break. The name itself stays whole.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p17"
            ' The Date type here matches the INSERT @p8 and the UPDATE @p8 and @p66 for
            ' loading_date. A value is written and later compared under the same type.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p18"
            ' vehicle_no is column 9: flag @p18, value @p19. The flag reads only whether the
            ' original vehicle_no was null. What the value says has no effect on it.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p19"
            ' vehicle_no is sent as text. A vehicle number that looks numeric is still compared as
            ' a string, not as a number.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p20"
            ' labor_id is column 10: flag @p20, value @p21. Suppose labor_id was loaded as 5 and
            ' is changed to 8 in the database before this delete runs. Then labor_id = 5 fails,
            ' flag 0 rules out the null branch, and the delete is refused for that row.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p21"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p22"
            ' unloading_cost_id is column 11: flag @p22, value @p23.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p23"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p24"
            ' unloading_date is column 12: flag @p24, value @p25. The date columns are not
            ' adjacent: transaction_date and loading_date come at 7 and 8, vehicle_no, labor_id
            ' and unloading_cost_id lie between, and unloading_date follows here.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p25"
            ' This is the last of the three Date value parameters in the DELETE, after @p15 and
            ' @p17. Every other date-like value in this command is either none at all or a
            ' DateTime.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "unloading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p26"
            ' handling_cost_id is column 13: flag @p26, value @p27.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p27"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p28"
            ' freight_cost_id is column 14: flag @p28, value @p29. In the text, "@p29" is split as
            ' "@p" and "29" is not; the split falls inside the column name freight_cost_id
            ' instead.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p29"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p30"
            ' permit_no is column 15: flag @p30, value @p31. In the text, the value placeholder is
            ' broken as "@p" and "31".
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p31"
            ' permit_no is compared as text. Like the other VarChar columns, it has no length
            ' limit set on the parameter here.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p32"
            ' do_no is column 16: flag @p32, value @p33.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "do_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p33"
            ' The original do_no goes out as VarChar. If do_no was null when loaded, @p32 = 1 and
            ' this parameter carries DBNull.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "do_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p34"
            ' transaction_type is column 17: flag @p34, value @p35. Its flag is built like all the
            ' others, whatever the width of the value.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "transaction_type"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p35"
            ' transaction_type is tinyint sized: DbType SByte with MySqlDbType Byte, range -128 to
            ' 127. Its null flag just above stays Int32, like every flag.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "transaction_type"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p36"
            ' vendor_id is column 18: flag @p36, value @p37. Suppose vendor_id was loaded as 7 and
            ' is changed elsewhere to 9. Then vendor_id = 7 no longer holds, and the DELETE
            ' affects 0 rows.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p37"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p38"
            ' send_weight is column 19: flag @p38, value @p39. This is the first pair whose value
            ' is a decimal.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p39"
            ' send_weight is compared as an exact decimal (NewDecimal), so 12.50 and 12.5 are
            ' equal and no floating-point rounding enters the match.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p40"
            ' bruto_weight is column 20: flag @p40, value @p41.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p41"
            ' The gross, tare and net weights are exact decimals compared as loaded. A weight
            ' edited elsewhere after this row was read makes the DELETE find no row.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p42"
            ' tarra_weight is column 21: flag @p42, value @p43.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p43"
            ' The original tarra_weight goes out as an exact decimal, like the gross and net
            ' weights on either side of it.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p44"
            ' netto_weight is column 22: flag @p44, value @p45. In the text, "@p45" is followed by
            ' its closing parenthesis in the next string piece.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p45"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p46"
            ' notes is column 23: flag @p46, value @p47.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p47"
            ' notes is compared in full. A free-text note changed by someone else between load and
            ' delete blocks the delete, even when no figure in the row changed.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "notes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p48"
            ' driver is column 24: flag @p48, value @p49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "driver"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p49"
            ' driver goes out as text and must equal the stored value in full for the row to
            ' match.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "driver"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p50"
            ' handling_quantity is column 25: flag @p50, value @p51. From here on the names pass
            ' 50. In the UPDATE, @p50 and @p51 mean the key and the slip_no flag, so @p numbers
            ' cannot be compared across commands.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p51"
            ' The quantities, shrink, prices and inventory_value from here to @p65 are exact
            ' decimals, compared the same way as the weights.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p52"
            ' freight_quantity is column 26: flag @p52, value @p53.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p53"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p54"
            ' quantity is column 27: flag @p54, value @p55.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p55"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p56"
            ' shrink is column 28: flag @p56, value @p57. Since the value is an exact decimal, a
            ' shrink loaded as 0.25 still matches a stored 0.250.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shrink"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p57"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "shrink"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p58"
            ' freight_price is column 29: flag @p58, value @p59.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p59"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p60"
            ' unloading_price is column 30: flag @p60, value @p61.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p61"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unloading_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p62"
            ' unit_price is column 31: flag @p62, value @p63.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unit_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p63"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unit_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p64"
            ' inventory_value is column 32: flag @p64, value @p65.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "inventory_value"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p65"
            ' This is the last of the twelve decimal value parameters in the DELETE: @p39, @p41,
            ' @p43, @p45, then every odd number from @p51 through @p65.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "inventory_value"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p66"
            ' cust_tax_id is column 33: flag @p66, value @p67.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "cust_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p67"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "cust_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p68"
            ' curah_tax_id is column 34: flag @p68, value @p69.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "curah_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p69"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "curah_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p70"
            ' uc_tax_id is column 35: flag @p70, value @p71. In the text, the column name here is
            ' broken across a string join, but the placeholders stay whole.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p71"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p72"
            ' fc_tax_id is column 36: flag @p72, value @p73.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p73"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p74"
            ' delivery_status is column 37: flag @p74, value @p75. In the text, "@p" and "76" are
            ' split at the join that follows this pair.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "delivery_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p75"
            ' delivery_status is tinyint sized as well, range -128 to 127, like transaction_type
            ' and sync_status.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "delivery_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p76"
            ' block is column 38: flag @p76, value @p77. In the text, "@p" and "76" are split
            ' across string pieces just before this column.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "block"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p77"
            param.DbType = Global.System.Data.DbType.[String]
            ' block is a VarChar string, not a number like the other id columns around it.
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "block"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p78"
            ' payment_id is column 39: flag @p78, value @p79. Suppose payment_id was loaded as
            ' null and a payment is linked to the row elsewhere afterwards. Then @p78 = 1, but
            ' payment_id IS NULL is now false, and payment_id = DBNull is unknown, so the delete
            ' is refused.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p79"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p80"
            ' fc_payment_id is column 40: flag @p80, value @p81.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p81"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p82"
            ' hc_payment_id is column 41: flag @p82, value @p83.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "hc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p83"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "hc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p84"
            ' uc_payment_id is column 42: flag @p84, value @p85.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p85"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p86"
            ' sync_status is column 43: flag @p86, value @p87.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p87"
            ' sync_status is tinyint sized, range -128 to 127. It is part of the concurrency
            ' check, so a sync run that changes it after this row was loaded makes the later
            ' update or delete of this row fail.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p88"
            ' company_id is column 44: flag @p88, value @p89.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "company_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p89"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "company_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p90"
            ' entry_by is column 45: flag @p90, value @p91.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p91"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p92"
            ' entry_date is column 46: flag @p92, value @p93.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p93"
            ' entry_date is sent as a DateTime, so unlike the three Date columns, its time of day
            ' takes part in the match. modify_date below is typed the same way.
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p94"
            ' modify_by is column 47: flag @p94, value @p95.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p95"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p96"
            ' modify_date is column 48: flag @p96, value @p97.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p97"
            ' The original modify_date goes out with its time of day. A modify_date written by
            ' another save in between, even one second later, makes this DELETE affect 0 rows.
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "modify_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p98"
            ' The flag for notim_status, the 49th column, is the last flag in the DELETE. Like the
            ' 48 before it, it carries 1 or 0 according to whether the original value was DBNull.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notim_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p99"
            ' notim_status is Int32, not tinyint like the other status columns.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notim_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            ' With this Add the DELETE collection is complete. It holds 99 parameters, one for
            ' each distinct placeholder in its text.
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' The INSERT is a separate command with its own parameter collection. Its @p names
            ' start again at 1 and do not refer to the DELETE's parameters.
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' transaction_id is not in the column list, so whatever the DataRow holds for it is
            ' never sent; the database has to supply the key. The 49 columns pair with @p1 to @p49
            ' by position in the column list and the VALUES list. If one side is reordered, the
            ' other must be reordered too.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `transaction` (`slip_no`, `slip_retur`, `slip_upload`, `product_id`," & _
                " `stockpile_contract_id`, `shipment_id`, `transaction_date`, `loading_date`, `ve" & _
                "hicle_no`, `labor_id`, `unloading_cost_id`, `unloading_date`, `handling_cost_id`" & _
                ", `freight_cost_id`, `permit_no`, `do_no`, `transaction_type`, `vendor_id`, `sen" & _
                "d_weight`, `bruto_weight`, `tarra_weight`, `netto_weight`, `notes`, `driver`, `h" & _
                "andling_quantity`, `freight_quantity`, `quantity`, `shrink`, `freight_price`, `u" & _
                "nloading_price`, `unit_price`, `inventory_value`, `cust_tax_id`, `curah_tax_id`," & _
                " `uc_tax_id`, `fc_tax_id`, `delivery_status`, `block`, `payment_id`, `fc_payment" & _
                "_id`, `hc_payment_id`, `uc_payment_id`, `sync_status`, `company_id`, `entry_by`," & _
                " `entry_date`, `modify_by`, `modify_date`, `notim_status`) VALUES (@p1, @p2, @p3" & _
                ", @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, " & _
                "@p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p" & _
                "31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44" & _
                ", @p45, @p46, @p47, @p48, @p49)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' INSERT parameters set no SourceVersion, so they use the default, Current. They need
            ' no null flags, because an INSERT has no WHERE clause. The n-th column in the INSERT
            ' list is @pn, the same numbering the UPDATE SET list uses.
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' With no SourceVersion set, the parameter reads Current. For an Added row that is the
            ' only version there is, since a newly added row has no Original values.
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[String]
            ' slip_no is written as VarChar text. A row value of DBNull is sent as SQL NULL.
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' slip_retur, column 2, is written through @p2.
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_retur"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            ' slip_upload, column 3, is written through @p3 as a 32-bit integer.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_upload"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p4"
            ' product_id, column 4, is written through @p4.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "product_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p5"
            ' stockpile_contract_id, column 5, is written through @p5.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p6"
            ' shipment_id, column 6, is written through @p6. If the row leaves it DBNull, the new
            ' record gets NULL in that column.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shipment_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p7"
            ' transaction_date is written as a Date, the same type the WHERE checks compare it
            ' with.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p8"
            ' loading_date, column 8, is written as a Date through @p8.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p9"
            ' vehicle_no, column 9, is written as text through @p9.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p10"
            ' labor_id, column 10, is written through @p10.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p11"
            ' unloading_cost_id, column 11, is written through @p11.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p12"
            ' unloading_date, column 12, is written as a Date through @p12. It is the third and
            ' last Date column in the INSERT.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "unloading_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p13"
            ' handling_cost_id, column 13, is written through @p13.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p14"
            ' freight_cost_id, column 14, is written through @p14.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p15"
            ' permit_no, column 15, is written as text through @p15.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p16"
            ' do_no, column 16, is written as text through @p16.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "do_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p17"
            ' transaction_type is written as tinyint sized, range -128 to 127.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "transaction_type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p18"
            ' vendor_id, column 18, is written through @p18.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p19"
            ' send_weight, column 19, is written as an exact decimal through @p19. No binary
            ' floating-point rounding is applied to it before it reaches the server.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p20"
            ' bruto_weight, column 20, is written through @p20.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p21"
            ' tarra_weight, column 21, is written through @p21.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p22"
            ' netto_weight, column 22, is written through @p22. It is stored as the row holds it;
            ' these commands compute nothing from the other weights.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p23"
            ' notes, column 23, is written as text through @p23.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "notes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p24"
            ' driver, column 24, is written as text through @p24.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "driver"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p25"
            ' handling_quantity, column 25, opens the eight decimal columns @p25 to @p32 of the
            ' INSERT.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p26"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_quantity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p27"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "quantity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p28"
            ' shrink, column 28, is written through @p28.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "shrink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p29"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_price"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p30"
            ' unloading_price, column 30, is written through @p30.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unloading_price"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p31"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unit_price"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p32"
            ' inventory_value, column 32, is written through @p32. It is the last decimal in the
            ' INSERT.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "inventory_value"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p33"
            ' cust_tax_id, column 33, opens the four tax ids @p33 to @p36, all sent as Int32.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "cust_tax_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p34"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "curah_tax_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p35"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_tax_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p36"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_tax_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p37"
            ' delivery_status, column 37, is written through @p37 as a tinyint-sized value, from
            ' -128 to 127.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "delivery_status"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p38"
            ' block, column 38, is written as text through @p38.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "block"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p39"
            ' payment_id, column 39, opens the four payment ids @p39 to @p42, all sent as Int32.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "payment_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p40"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_payment_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p41"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "hc_payment_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p42"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_payment_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p43"
            ' sync_status, column 43, is written through @p43 as a tinyint-sized value.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p44"
            ' company_id, column 44, is written through @p44.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "company_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p45"
            ' entry_by, column 45, is written through @p45.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p46"
            ' entry_date is written as a DateTime, keeping the time of day.
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p47"
            ' modify_by, column 47, is written through @p47.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_by"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p48"
            ' modify_date, column 48, is written with its time of day through @p48.
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "modify_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p49"
            ' notim_status, column 49, is written through @p49. After this parameter the INSERT
            ' holds 49 parameters, one for each VALUES placeholder; transaction_id has none.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notim_status"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' The UPDATE is a third command with its own collection. Its @p1 to @p49 share their
            ' numbering with the INSERT, but they are separate objects. In the text, some names
            ' are split at string joins, such as "@p4" and "6" for entry_date and "@p1" and "48"
            ' for the last value.
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Writes all 49 columns from the row's current values, but only where the WHERE clause
            ' still finds the row with its original values. Otherwise 0 rows are affected and
            ' Update reports a concurrency violation. Every column takes part in the check. A
            ' change made elsewhere to any single column, even sync_status or modify_date, makes
            ' the whole update fail. Layout: @p1 to @p49 are the SET values, @p50 is the key, and
            ' @p51 to @p148 are the 49 flag and value pairs, so 49 + 1 + 98 = 148. For the n-th
            ' column, the SET value is @pn, the flag is @p(2n+49) and the original value is
            ' @p(2n+50). Example: slip_no (n = 1) uses @p1, @p51 and @p52, and notim_status (n =
            ' 49) uses @p49, @p147 and @p148.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `transaction` SET `slip_no` = @p1, `slip_retur` = @p2, `slip_upload` = @p3" & _
                ", `product_id` = @p4, `stockpile_contract_id` = @p5, `shipment_id` = @p6, `trans" & _
                "action_date` = @p7, `loading_date` = @p8, `vehicle_no` = @p9, `labor_id` = @p10," & _
                " `unloading_cost_id` = @p11, `unloading_date` = @p12, `handling_cost_id` = @p13," & _
                " `freight_cost_id` = @p14, `permit_no` = @p15, `do_no` = @p16, `transaction_type" & _
                "` = @p17, `vendor_id` = @p18, `send_weight` = @p19, `bruto_weight` = @p20, `tarr" & _
                "a_weight` = @p21, `netto_weight` = @p22, `notes` = @p23, `driver` = @p24, `handl" & _
                "ing_quantity` = @p25, `freight_quantity` = @p26, `quantity` = @p27, `shrink` = @" & _
                "p28, `freight_price` = @p29, `unloading_price` = @p30, `unit_price` = @p31, `inve" & _
                "ntory_value` = @p32, `cust_tax_id` = @p33, `curah_tax_id` = @p34, `uc_tax_id` = " & _
                "@p35, `fc_tax_id` = @p36, `delivery_status` = @p37, `block` = @p38, `payment_id`" & _
                " = @p39, `fc_payment_id` = @p40, `hc_payment_id` = @p41, `uc_payment_id` = @p42," & _
                " `sync_status` = @p43, `company_id` = @p44, `entry_by` = @p45, `entry_date` = @p4" & _
                "6, `modify_by` = @p47, `modify_date` = @p48, `notim_status` = @p49 WHERE ((`tran" & _
                "saction_id` = @p50) AND ((@p51 = 1 AND `slip_no` IS NULL) OR (`slip_no` = @p52)) " & _
                "AND ((@p53 = 1 AND `slip_retur` IS NULL) OR (`slip_retur` = @p54)) AND ((@p55 = 1" & _
                " AND `slip_upload` IS NULL) OR (`slip_upload` = @p56)) AND ((@p57 = 1 AND `produc" & _
                "t_id` IS NULL) OR (`product_id` = @p58)) AND ((@p59 = 1 AND `stockpile_contract_i" & _
                "d` IS NULL) OR (`stockpile_contract_id` = @p60)) AND ((@p61 = 1 AND `shipment_id" & _
                "` IS NULL) OR (`shipment_id` = @p62)) AND ((@p63 = 1 AND `transaction_date` IS NU" & _
                "LL) OR (`transaction_date` = @p64)) AND ((@p65 = 1 AND `loading_date` IS NULL) OR" & _
                " (`loading_date` = @p66)) AND ((@p67 = 1 AND `vehicle_no` IS NULL) OR (`vehicle_n" & _
                "o` = @p68)) AND ((@p69 = 1 AND `labor_id` IS NULL) OR (`labor_id` = @p70)) AND ((" & _
                "@p71 = 1 AND `unloading_cost_id` IS NULL) OR (`unloading_cost_id` = @p72)) AND (" & _
                "(@p73 = 1 AND `unloading_date` IS NULL) OR (`unloading_date` = @p74)) AND ((@p75 " & _
                "= 1 AND `handling_cost_id` IS NULL) OR (`handling_cost_id` = @p76)) AND ((@p77 = " & _
                "1 AND `freight_cost_id` IS NULL) OR (`freight_cost_id` = @p78)) AND ((@p79 = 1 AN" & _
                "D `permit_no` IS NULL) OR (`permit_no` = @p80)) AND ((@p81 = 1 AND `do_no` IS NUL" & _
                "L) OR (`do_no` = @p82)) AND ((@p83 = 1 AND `transaction_type` IS NULL) OR (`trans" & _
                "action_type` = @p84)) AND ((@p85 = 1 AND `vendor_id` IS NULL) OR (`vendor_id` = @" & _
                "p86)) AND ((@p87 = 1 AND `send_weight` IS NULL) OR (`send_weight` = @p88)) AND ((" & _
                "@p89 = 1 AND `bruto_weight` IS NULL) OR (`bruto_weight` = @p90)) AND ((@p91 = 1 A" & _
                "ND `tarra_weight` IS NULL) OR (`tarra_weight` = @p92)) AND ((@p93 = 1 AND `netto" & _
                "_weight` IS NULL) OR (`netto_weight` = @p94)) AND ((@p95 = 1 AND `notes` IS NULL)" & _
                " OR (`notes` = @p96)) AND ((@p97 = 1 AND `driver` IS NULL) OR (`driver` = @p98)) " & _
                "AND ((@p99 = 1 AND `handling_quantity` IS NULL) OR (`handling_quantity` = @p100))" & _
                " AND ((@p101 = 1 AND `freight_quantity` IS NULL) OR (`freight_quantity` = @p102)" & _
                ") AND ((@p103 = 1 AND `quantity` IS NULL) OR (`quantity` = @p104)) AND ((@p105 = " & _
                "1 AND `shrink` IS NULL) OR (`shrink` = @p106)) AND ((@p107 = 1 AND `freight_price" & _
                "` IS NULL) OR (`freight_price` = @p108)) AND ((@p109 = 1 AND `unloading_price` IS" & _
                " NULL) OR (`unloading_price` = @p110)) AND ((@p111 = 1 AND `unit_price` IS NULL) " & _
                "OR (`unit_price` = @p112)) AND ((@p113 = 1 AND `inventory_value` IS NULL) OR (`in" & _
                "ventory_value` = @p114)) AND ((@p115 = 1 AND `cust_tax_id` IS NULL) OR (`cust_tax" & _
                "_id` = @p116)) AND ((@p117 = 1 AND `curah_tax_id` IS NULL) OR (`curah_tax_id` = @" & _
                "p118)) AND ((@p119 = 1 AND `uc_tax_id` IS NULL) OR (`uc_tax_id` = @p120)) AND ((@" & _
                "p121 = 1 AND `fc_tax_id` IS NULL) OR (`fc_tax_id` = @p122)) AND ((@p123 = 1 AND `" & _
                "delivery_status` IS NULL) OR (`delivery_status` = @p124)) AND ((@p125 = 1 AND `bl" & _
                "ock` IS NULL) OR (`block` = @p126)) AND ((@p127 = 1 AND `payment_id` IS NULL) OR " & _
                "(`payment_id` = @p128)) AND ((@p129 = 1 AND `fc_payment_id` IS NULL) OR (`fc_paym" & _
                "ent_id` = @p130)) AND ((@p131 = 1 AND `hc_payment_id` IS NULL) OR (`hc_payment_id" & _
                "` = @p132)) AND ((@p133 = 1 AND `uc_payment_id` IS NULL) OR (`uc_payment_id` = @p" & _
                "134)) AND ((@p135 = 1 AND `sync_status` IS NULL) OR (`sync_status` = @p136)) AND " & _
                "((@p137 = 1 AND `company_id` IS NULL) OR (`company_id` = @p138)) AND ((@p139 = 1 " & _
                "AND `entry_by` IS NULL) OR (`entry_by` = @p140)) AND ((@p141 = 1 AND `entry_date`" & _
                " IS NULL) OR (`entry_date` = @p142)) AND ((@p143 = 1 AND `modify_by` IS NULL) OR " & _
                "(`modify_by` = @p144)) AND ((@p145 = 1 AND `modify_date` IS NULL) OR (`modify_dat" & _
                "e` = @p146)) AND ((@p147 = 1 AND `notim_status` IS NULL) OR (`notim_status` = @p1" & _
                "48)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SET list uses the same numbering as the INSERT: @pn for the n-th column. No
            ' SourceVersion is given, so these parameters take the row's Current values, the edits
            ' to be written.
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' SET parameters read Current. A column that was not edited still has Current equal to
            ' Original, so it is written back with the value it already had; every update sets all
            ' 49 columns.
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' slip_retur, column 2, is set through @p2. Its original value is checked at @p54.
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_retur"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' slip_upload, column 3, is set through @p3. Its original value is checked at @p56.
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_upload"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p4"
            ' product_id, column 4, is set through @p4. Suppose it was edited from 12 to 15. Then
            ' @p4 = 15 (Current) and @p58 = 12 (Original), so the row is changed only if it still
            ' holds 12.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "product_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p5"
            ' stockpile_contract_id, column 5, is set through @p5. Its check pair is @p59 and
            ' @p60.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p6"
            ' shipment_id, column 6, is set through @p6. Its check pair is @p61 and @p62.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shipment_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p7"
            ' transaction_date, column 7, is set as a Date through @p7. Its original value is
            ' compared at @p64.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p8"
            ' loading_date, column 8, is set as a Date through @p8. Its check pair is @p65 and
            ' @p66.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p9"
            ' vehicle_no, column 9, is set as text through @p9. Its check pair is @p67 and @p68.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p10"
            ' labor_id, column 10, is set through @p10. Its check pair is @p69 and @p70.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p11"
            ' unloading_cost_id, column 11, is set through @p11. Its check pair is @p71 and @p72.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p12"
            ' unloading_date, column 12, is set as a Date through @p12. Its check pair is @p73 and
            ' @p74.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "unloading_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p13"
            ' handling_cost_id, column 13, is set through @p13. Its check pair is @p75 and @p76.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p14"
            ' freight_cost_id, column 14, is set through @p14. Its check pair is @p77 and @p78.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p15"
            ' permit_no, column 15, is set as text through @p15. Its check pair is @p79 and @p80.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p16"
            ' do_no, column 16, is set as text through @p16. Its check pair is @p81 and @p82.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "do_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p17"
            ' The SET value for transaction_type is tinyint sized, range -128 to 127, the same
            ' type as its WHERE comparison at @p84.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "transaction_type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p18"
            param.DbType = Global.System.Data.DbType.Int32
            ' vendor_id, column 18, is set through @p18. Its check pair is @p85 and @p86.
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p19"
            ' send_weight, column 19, is set through @p19. Suppose it was edited from 10.00 to
            ' 10.50. Then @p19 = 10.50 and @p88 = 10.00, so the stored weight must still be 10.00
            ' for the change to land.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p20"
            ' bruto_weight, column 20, is set through @p20. Its check pair is @p89 and @p90.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p21"
            ' tarra_weight, column 21, is set through @p21. Its check pair is @p91 and @p92.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p22"
            ' netto_weight, column 22, is set through @p22. Its check pair is @p93 and @p94.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p23"
            ' notes, column 23, is set through @p23. Suppose notes was loaded as null and then
            ' edited to "checked". Then @p23 = 'checked', @p95 = 1 and @p96 = DBNull, so the
            ' update lands only while notes is still null.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "notes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p24"
            ' driver, column 24, is set as text through @p24. Its check pair is @p97 and @p98.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "driver"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p25"
            ' handling_quantity, column 25, is set through @p25. Its check pair is @p99 and @p100.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p26"
            ' freight_quantity, column 26, is set through @p26. Its check pair is @p101 and @p102.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_quantity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p27"
            ' quantity, column 27, is set through @p27. Its check pair is @p103 and @p104.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "quantity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p28"
            ' shrink, column 28, is set through @p28. Its check pair is @p105 and @p106.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "shrink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p29"
            ' freight_price, column 29, is set through @p29. Its check pair is @p107 and @p108.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_price"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p30"
            ' unloading_price, column 30, is set through @p30. Its check pair is @p109 and @p110.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unloading_price"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p31"
            ' unit_price, column 31, is set through @p31. Its check pair is @p111 and @p112.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unit_price"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p32"
            ' inventory_value, column 32, is set through @p32. Its check pair is @p113 and @p114.
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "inventory_value"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p33"
            ' cust_tax_id, column 33, is set through @p33. Its check pair is @p115 and @p116.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "cust_tax_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p34"
            ' curah_tax_id, column 34, is set through @p34. Its check pair is @p117 and @p118.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "curah_tax_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p35"
            ' uc_tax_id, column 35, is set through @p35. Its check pair is @p119 and @p120.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_tax_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p36"
            ' fc_tax_id, column 36, is set through @p36. Its check pair is @p121 and @p122.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_tax_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p37"
            ' delivery_status, column 37, is set through @p37 as a tinyint-sized value. Its check
            ' pair is @p123 and @p124.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "delivery_status"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p38"
            ' block, column 38, is set as text through @p38. Its check pair is @p125 and @p126.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "block"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p39"
            ' payment_id, column 39, is set through @p39. Its check pair is @p127 and @p128.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "payment_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p40"
            ' fc_payment_id, column 40, is set through @p40. Its check pair is @p129 and @p130.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_payment_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p41"
            ' hc_payment_id, column 41, is set through @p41. Its check pair is @p131 and @p132.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "hc_payment_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p42"
            ' uc_payment_id, column 42, is set through @p42. Its check pair is @p133 and @p134.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_payment_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p43"
            ' sync_status, column 43, is set from the row's Current value through @p43. A status
            ' changed in memory is therefore written with the rest of the row.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p44"
            ' company_id, column 44, is set through @p44. Its check pair is @p137 and @p138.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "company_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p45"
            ' entry_by, column 45, is set through @p45 on every update, from whatever the row
            ' currently holds.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p46"
            ' entry_date, column 46, is set with its time of day through @p46. Its check pair is
            ' @p141 and @p142.
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p47"
            ' modify_by, column 47, is set through @p47. Its check pair is @p143 and @p144.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_by"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p48"
            ' modify_date, column 48, is written exactly as the row holds it; nothing in this
            ' command stamps the time. To change it, the row's value has to be set before Update
            ' runs.
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "modify_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p49"
            ' notim_status, column 49, is set through @p49. Its check pair is @p147 and @p148.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notim_status"
            ' This Add completes the 49 SET parameters. The key comes next at @p50, and the WHERE
            ' pairs follow from @p51.
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' This is the key of the database row to change. It is read from Original, so even if
            ' transaction_id was altered in memory, the update is aimed at the row it was loaded
            ' from. It has no null flag, so a null key matches no row.
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p50"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "transaction_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' From here the WHERE pairs start, in the same column order as the DELETE. In this
            ' command the flags have odd numbers and the values even numbers, the reverse of the
            ' DELETE. All of them read Original, so the check compares against the values as
            ' loaded.
            param = New MySql.Data.MySqlClient.MySqlParameter()
            ' The slip_no flag is @p51 = 2 x 1 + 49. The flag's position in the collection does
            ' not matter; its name matches the first IS NULL test in the WHERE text.
            param.ParameterName = "@p51"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p52"
            ' The original slip_no, @p52 = 2 x 1 + 50. It is compared as text, while the SET value
            ' @p1 carries the edited text.
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p53"
            ' The slip_retur flag is @p53 = 2 x 2 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_retur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p54"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "slip_retur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p55"
            ' The slip_upload flag is @p55 = 2 x 3 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_upload"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p56"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "slip_upload"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p57"
            ' The product_id flag is @p57 = 2 x 4 + 49. If product_id was loaded as 12, @p57 = 0
            ' and @p58 = 12.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "product_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p58"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "product_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p59"
            ' The stockpile_contract_id flag is @p59 = 2 x 5 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p60"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "stockpile_contract_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p61"
            ' The shipment_id flag is @p61 = 2 x 6 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shipment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p62"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shipment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p63"
            ' The transaction_date flag is @p63 = 2 x 7 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p64"
            ' The original transaction_date goes out as a Date at @p64, the same type as its SET
            ' value @p7.
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "transaction_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p65"
            ' The loading_date flag is @p65 = 2 x 8 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p66"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "loading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p67"
            ' The vehicle_no flag is @p67 = 2 x 9 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p68"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "vehicle_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p69"
            ' The labor_id flag is @p69 = 2 x 10 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p70"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "labor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p71"
            ' The unloading_cost_id flag is @p71 = 2 x 11 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p72"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p73"
            ' The unloading_date flag is @p73 = 2 x 12 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p74"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "unloading_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p75"
            ' The handling_cost_id flag is @p75 = 2 x 13 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p76"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p77"
            ' The freight_cost_id flag is @p77 = 2 x 14 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p78"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_cost_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p79"
            ' The permit_no flag is @p79 = 2 x 15 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p80"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "permit_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p81"
            ' The do_no flag is @p81 = 2 x 16 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "do_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p82"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "do_no"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p83"
            ' The transaction_type flag is @p83 = 2 x 17 + 49. It stays Int32 even though the
            ' value at @p84 is tinyint sized.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "transaction_type"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p84"
            ' This original transaction_type uses the same tinyint type as its SET value at @p17.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "transaction_type"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p85"
            ' The vendor_id flag is @p85 = 2 x 18 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p86"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "vendor_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p87"
            ' The send_weight flag is @p87 = 2 x 19 + 49. The original weight follows at @p88.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p88"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "send_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p89"
            ' The bruto_weight flag is @p89 = 2 x 20 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p90"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "bruto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p91"
            ' The tarra_weight flag is @p91 = 2 x 21 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p92"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "tarra_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p93"
            ' The netto_weight flag is @p93 = 2 x 22 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p94"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "netto_weight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p95"
            ' The notes flag is @p95 = 2 x 23 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p96"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "notes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p97"
            ' The driver flag is @p97 = 2 x 24 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "driver"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p98"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "driver"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p99"
            ' The handling_quantity flag is @p99 = 2 x 25 + 49. In the DELETE, @p99 is the
            ' original notim_status, so the same name points to different columns in the two
            ' commands.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p100"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "handling_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p101"
            ' The freight_quantity flag is @p101 = 2 x 26 + 49. From here on the names have three
            ' digits.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p102"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p103"
            ' The quantity flag is @p103 = 2 x 27 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p104"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "quantity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p105"
            ' The shrink flag is @p105 = 2 x 28 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "shrink"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p106"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "shrink"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p107"
            ' The freight_price flag is @p107 = 2 x 29 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "freight_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p108"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "freight_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p109"
            ' The unloading_price flag is @p109 = 2 x 30 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unloading_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p110"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unloading_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p111"
            ' The unit_price flag is @p111 = 2 x 31 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "unit_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p112"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "unit_price"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p113"
            ' The inventory_value flag is @p113 = 2 x 32 + 49. Its value at @p114 is the last
            ' decimal in the WHERE clause.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "inventory_value"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p114"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = true
            param.SourceColumn = "inventory_value"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p115"
            ' The cust_tax_id flag is @p115 = 2 x 33 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "cust_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p116"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "cust_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p117"
            ' The curah_tax_id flag is @p117 = 2 x 34 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "curah_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p118"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "curah_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p119"
            ' The uc_tax_id flag is @p119 = 2 x 35 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p120"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p121"
            ' The fc_tax_id flag is @p121 = 2 x 36 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p122"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_tax_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p123"
            ' The delivery_status flag is @p123 = 2 x 37 + 49. Its value at @p124 is tinyint
            ' sized, like the SET value @p37.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "delivery_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p124"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "delivery_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p125"
            ' The block flag is @p125 = 2 x 38 + 49. The original block text follows at @p126.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "block"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p126"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "block"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p127"
            ' The payment_id flag is @p127 = 2 x 39 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p128"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p129"
            ' The fc_payment_id flag is @p129 = 2 x 40 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p130"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "fc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p131"
            ' The hc_payment_id flag is @p131 = 2 x 41 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "hc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p132"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "hc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p133"
            ' The uc_payment_id flag is @p133 = 2 x 42 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p134"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "uc_payment_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p135"
            ' The sync_status flag is @p135 = 2 x 43 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p136"
            ' This original sync_status uses the same tinyint type as its SET value at @p43.
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "sync_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p137"
            ' The company_id flag is @p137 = 2 x 44 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "company_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p138"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "company_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p139"
            ' The entry_by flag is @p139 = 2 x 45 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p140"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p141"
            ' The entry_date flag is @p141 = 2 x 46 + 49. The original date and time follow at
            ' @p142.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p142"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "entry_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p143"
            ' The modify_by flag is @p143 = 2 x 47 + 49.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p144"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_by"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p145"
            ' The modify_date flag is @p145 = 2 x 48 + 49. The original value at @p146 includes
            ' the time of day, so a save by anyone else in between makes this update fail.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "modify_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p146"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "modify_date"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p147"
            ' The notim_status flag is @p147 = 2 x 49 + 49, the last flag in the UPDATE.
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notim_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p148"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "notim_status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            ' This is the 148th and last UPDATE parameter. The method ends with the adapter
            ' holding the mapping and the three commands, but no SelectCommand.
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
