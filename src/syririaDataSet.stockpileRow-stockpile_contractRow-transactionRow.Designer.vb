Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class stockpileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getstockpile_contractRows() As stockpile_contractRow()
            If (Me.Table.ChildRelations("fk_stockpile_contract_2_stockpile") Is Nothing) Then
                Return New stockpile_contractRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_stockpile_contract_2_stockpile")),stockpile_contractRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsalesRows() As salesRow()
            If (Me.Table.ChildRelations("fk_sales_2_stockpile") Is Nothing) Then
                Return New salesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_sales_2_stockpile")),salesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getfreight_costRows() As freight_costRow()
            If (Me.Table.ChildRelations("fk_freight_cost_2_stockpile") Is Nothing) Then
                Return New freight_costRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_freight_cost_2_stockpile")),freight_costRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getunloading_costRows() As unloading_costRow()
            If (Me.Table.ChildRelations("fk_unloading_cost_2_stockpile") Is Nothing) Then
                Return New unloading_costRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_unloading_cost_2_stockpile")),unloading_costRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getuser_stockpileRows() As user_stockpileRow()
            If (Me.Table.ChildRelations("fk_user_stockpile_2_stockpile") Is Nothing) Then
                Return New user_stockpileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_user_stockpile_2_stockpile")),user_stockpileRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getmutasi_headerRowsBymutasi_header_ibfk_1() As mutasi_headerRow()
            If (Me.Table.ChildRelations("mutasi_header_ibfk_1") Is Nothing) Then
                Return New mutasi_headerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("mutasi_header_ibfk_1")),mutasi_headerRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getmutasi_headerRowsBymutasi_header_ibfk_2() As mutasi_headerRow()
            If (Me.Table.ChildRelations("mutasi_header_ibfk_2") Is Nothing) Then
                Return New mutasi_headerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("mutasi_header_ibfk_2")),mutasi_headerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class stockpile_contractRow
        Inherits Global.System.Data.DataRow
        
        Private tablestockpile_contract As stockpile_contractDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestockpile_contract = CType(Me.Table,stockpile_contractDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpile_contract_id() As Integer
            Get
                Return CType(Me(Me.tablestockpile_contract.stockpile_contract_idColumn),Integer)
            End Get
            Set
                Me(Me.tablestockpile_contract.stockpile_contract_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpile_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestockpile_contract.stockpile_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stockpile_id' in table 'stockpile_contract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestockpile_contract.stockpile_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contract_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestockpile_contract.contract_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contract_id' in table 'stockpile_contract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestockpile_contract.contract_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestockpile_contract.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'stockpile_contract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestockpile_contract.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property entry_by() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestockpile_contract.entry_byColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_by' in table 'stockpile_contract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestockpile_contract.entry_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablestockpile_contract.entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_date' in table 'stockpile_contract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestockpile_contract.entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contractRow() As contractRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_stockpile_contract_2_contract")),contractRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_stockpile_contract_2_contract"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpileRow() As stockpileRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_stockpile_contract_2_stockpile")),stockpileRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_stockpile_contract_2_stockpile"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstockpile_idNull() As Boolean
            Return Me.IsNull(Me.tablestockpile_contract.stockpile_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstockpile_idNull()
            Me(Me.tablestockpile_contract.stockpile_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscontract_idNull() As Boolean
            Return Me.IsNull(Me.tablestockpile_contract.contract_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcontract_idNull()
            Me(Me.tablestockpile_contract.contract_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tablestockpile_contract.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetquantityNull()
            Me(Me.tablestockpile_contract.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isentry_byNull() As Boolean
            Return Me.IsNull(Me.tablestockpile_contract.entry_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setentry_byNull()
            Me(Me.tablestockpile_contract.entry_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tablestockpile_contract.entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setentry_dateNull()
            Me(Me.tablestockpile_contract.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class transactionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletransaction = CType(Me.Table,transactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_id() As Integer
            Get
                Return CType(Me(Me.tabletransaction.transaction_idColumn),Integer)
            End Get
            Set
                Me(Me.tabletransaction.transaction_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slip_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.slip_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slip_no' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.slip_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slip_retur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.slip_returColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slip_retur' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.slip_returColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slip_upload() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.slip_uploadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slip_upload' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.slip_uploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property product_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.product_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'product_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.product_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stockpile_contract_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.stockpile_contract_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stockpile_contract_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.stockpile_contract_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shipment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.shipment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipment_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.shipment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.transaction_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_date' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.transaction_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loading_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.loading_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loading_date' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.loading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vehicle_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.vehicle_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_no' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.vehicle_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property labor_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.labor_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'labor_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.labor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.unloading_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_cost_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.unloading_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unloading_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.unloading_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unloading_date' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.unloading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handling_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.handling_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handling_cost_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.handling_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property freight_cost_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.freight_cost_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight_cost_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.freight_cost_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property permit_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.permit_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permit_no' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.permit_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property do_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.do_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'do_no' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.do_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaction_type() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.transaction_typeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_type' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.transaction_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendor_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.vendor_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_id' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.vendor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property send_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.send_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'send_weight' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.send_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bruto_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.bruto_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bruto_weight' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.bruto_weightColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
