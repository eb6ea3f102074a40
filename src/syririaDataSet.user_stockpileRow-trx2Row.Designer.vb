Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class user_stockpileRow
        Inherits Global.System.Data.DataRow
        
        Private tableuser_stockpile As user_stockpileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuser_stockpile = CType(Me.Table,user_stockpileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_stockpile_id() As Integer
            Get
                Return CType(Me(Me.tableuser_stockpile.user_stockpile_idColumn),Integer)
            End Get
            Set
                Me(Me.tableuser_stockpile.user_stockpile_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableuser_stockpile.user_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_id' in table 'user_stockpile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuser_stockpile.user_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpile_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableuser_stockpile.stockpile_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stockpile_id' in table 'user_stockpile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuser_stockpile.stockpile_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpileRow() As stockpileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_user_stockpile_2_stockpile")),stockpileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_user_stockpile_2_stockpile"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property userRow() As userRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_user_stockpile_2_user")),userRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_user_stockpile_2_user"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_idNull() As Boolean
            Return Me.IsNull(Me.tableuser_stockpile.user_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_idNull()
            Me(Me.tableuser_stockpile.user_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstockpile_idNull() As Boolean
            Return Me.IsNull(Me.tableuser_stockpile.stockpile_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstockpile_idNull()
            Me(Me.tableuser_stockpile.stockpile_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class trx2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletrx2 As trx2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletrx2 = CType(Me.Table,trx2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_id() As Integer
            Get
                Return CType(Me(Me.tabletrx2.transaction_idColumn),Integer)
            End Get
            Set
                Me(Me.tabletrx2.transaction_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slip_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.slip_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slip_no' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.slip_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slip_retur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.slip_returColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slip_retur' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.slip_returColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slip_upload() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.slip_uploadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slip_upload' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.slip_uploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property product_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.product_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'product_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.product_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpile_contract_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.stockpile_contract_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stockpile_contract_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.stockpile_contract_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shipment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.shipment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipment_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.shipment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.transaction_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_date' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.transaction_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loading_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.loading_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loading_date' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.loading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vehicle_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.vehicle_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_no' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.vehicle_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property labor_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.labor_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'labor_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.labor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.unloading_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_cost_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.unloading_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.unloading_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_date' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.unloading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handling_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.handling_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handling_cost_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.handling_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.freight_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_cost_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.freight_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property permit_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.permit_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permit_no' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.permit_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property do_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.do_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'do_no' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.do_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_type() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.transaction_typeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_type' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.transaction_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendor_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.vendor_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_id' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.vendor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property send_weight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.send_weightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'send_weight' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.send_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bruto_weight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.bruto_weightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bruto_weight' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.bruto_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tarra_weight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.tarra_weightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarra_weight' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.tarra_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property netto_weight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.netto_weightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netto_weight' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.netto_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property driver() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.driverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'driver' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.driverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handling_quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.handling_quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handling_quantity' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.handling_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.freight_quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_quantity' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.freight_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shrink() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.shrinkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shrink' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.shrinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.freight_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_price' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.freight_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.unloading_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_price' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.unloading_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unit_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.unit_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_price' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inventory_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrx2.inventory_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inventory_value' in table 'trx2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrx2.inventory_valueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
