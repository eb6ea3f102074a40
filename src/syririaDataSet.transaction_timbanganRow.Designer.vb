Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class transaction_timbanganRow
        Inherits Global.System.Data.DataRow
        
        Private tabletransaction_timbangan As transaction_timbanganDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loading_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.loading_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loading_date' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.loading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vehicle_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.vehicle_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_no' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.vehicle_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property labor_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.labor_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'labor_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.labor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.unloading_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_cost_id' in table 'transaction_timbangan' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.unloading_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.unloading_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_date' in table 'transaction_timbangan' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.unloading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handling_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.handling_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handling_cost_id' in table 'transaction_timbangan' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.handling_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.freight_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_cost_id' in table 'transaction_timbangan' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.freight_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property permit_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.permit_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permit_no' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.permit_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property do_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.do_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'do_no' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.do_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_type() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.transaction_typeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_type' in table 'transaction_timbangan' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.transaction_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendor_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.vendor_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.vendor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property send_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.send_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'send_weight' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.send_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bruto_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.bruto_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bruto_weight' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.bruto_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tarra_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.tarra_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarra_weight' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.tarra_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property netto_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.netto_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netto_weight' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.netto_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property driver() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.driverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'driver' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.driverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handling_quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.handling_quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handling_quantity' in table 'transaction_timbangan' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.handling_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.freight_quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_quantity' in table 'transaction_timbangan' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.freight_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shrink() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.shrinkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shrink' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.shrinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.freight_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_price' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.freight_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.unloading_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_price' in table 'transaction_timbangan' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.unloading_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unit_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.unit_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_price' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inventory_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.inventory_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inventory_value' in table 'transaction_timbangan' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.inventory_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cust_tax_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.cust_tax_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_tax_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.cust_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property curah_tax_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.curah_tax_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curah_tax_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.curah_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uc_tax_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.uc_tax_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uc_tax_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.uc_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fc_tax_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.fc_tax_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fc_tax_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.fc_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delivery_status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.delivery_statusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivery_status' in table 'transaction_timbangan' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.delivery_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property block() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.blockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'block' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.blockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.payment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.payment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fc_payment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.fc_payment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fc_payment_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.fc_payment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hc_payment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.hc_payment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hc_payment_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.hc_payment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uc_payment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.uc_payment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uc_payment_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.uc_payment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.sync_statusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sync_status' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.sync_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property company_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction_timbangan.company_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_id' in table 'transaction_timbangan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction_timbangan.company_idColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
