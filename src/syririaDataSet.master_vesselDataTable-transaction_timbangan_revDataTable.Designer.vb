Option Strict Off
Option Explicit On

Partial Public Class syririaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class master_vesselDataTable
        Inherits Global.System.Data.TypedTableBase(Of master_vesselRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.master_vesselRowChangedEvent) Is Nothing) Then
                RaiseEvent master_vesselRowChanged(Me, New master_vesselRowChangeEvent(CType(e.Row,master_vesselRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.master_vesselRowChangingEvent) Is Nothing) Then
                RaiseEvent master_vesselRowChanging(Me, New master_vesselRowChangeEvent(CType(e.Row,master_vesselRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.master_vesselRowDeletedEvent) Is Nothing) Then
                RaiseEvent master_vesselRowDeleted(Me, New master_vesselRowChangeEvent(CType(e.Row,master_vesselRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.master_vesselRowDeletingEvent) Is Nothing) Then
                RaiseEvent master_vesselRowDeleting(Me, New master_vesselRowChangeEvent(CType(e.Row,master_vesselRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removemaster_vesselRow(ByVal row As master_vesselRow)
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
            attribute2.FixedValue = "master_vesselDataTable"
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
Partial Public Class transaction_timbangan_revDataTable
    Inherits Global.System.Data.TypedTableBase(Of transaction_timbangan_revRow)
    
    Private columntransaction_rev_id As Global.System.Data.DataColumn
    
    Private columnsend_weight As Global.System.Data.DataColumn
    
    Private columnbruto_weight As Global.System.Data.DataColumn
    
    Private columntara_weight As Global.System.Data.DataColumn
    
    Private columnnetto_weight As Global.System.Data.DataColumn
    
    Private columnshrink As Global.System.Data.DataColumn
    
    Private columnvehicle_no As Global.System.Data.DataColumn
    
    Private columndriver As Global.System.Data.DataColumn
    
    Private columnstatus As Global.System.Data.DataColumn
    
    Private columnentry_by As Global.System.Data.DataColumn
    
    Private columnentry_date As Global.System.Data.DataColumn
    
    Private columnnote As Global.System.Data.DataColumn
    
    Private columnreject_note As Global.System.Data.DataColumn
    
    Private columnslip As Global.System.Data.DataColumn
    
    Private columnsync_status As Global.System.Data.DataColumn
    
    Private columnvendor_id As Global.System.Data.DataColumn
    
    Private columnstockpile_contract_id As Global.System.Data.DataColumn
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.TableName = "transaction_timbangan_rev"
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
    Public ReadOnly Property transaction_rev_idColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columntransaction_rev_id
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property send_weightColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnsend_weight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property bruto_weightColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnbruto_weight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property tara_weightColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columntara_weight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property netto_weightColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnnetto_weight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property shrinkColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnshrink
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property vehicle_noColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnvehicle_no
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property driverColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columndriver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnstatus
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
    Public ReadOnly Property noteColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnnote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property reject_noteColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnreject_note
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
    Public ReadOnly Property sync_statusColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnsync_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property vendor_idColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnvendor_id
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property stockpile_contract_idColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnstockpile_contract_id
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
    Public Default ReadOnly Property Item(ByVal index As Integer) As transaction_timbangan_revRow
        Get
            Return CType(Me.Rows(index),transaction_timbangan_revRow)
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Event transaction_timbangan_revRowChanging As transaction_timbangan_revRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Event transaction_timbangan_revRowChanged As transaction_timbangan_revRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Event transaction_timbangan_revRowDeleting As transaction_timbangan_revRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Event transaction_timbangan_revRowDeleted As transaction_timbangan_revRowChangeEventHandler
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overloads Sub Addtransaction_timbangan_revRow(ByVal row As transaction_timbangan_revRow)
        Me.Rows.Add(row)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overloads Function Addtransaction_timbangan_revRow(ByVal send_weight As Integer, ByVal bruto_weight As Integer, ByVal tara_weight As Integer, ByVal netto_weight As Integer, ByVal shrink As Integer, ByVal vehicle_no As String, ByVal driver As String, ByVal status As Integer, ByVal entry_by As String, ByVal entry_date As Date, ByVal note As String, ByVal reject_note As String, ByVal slip As String, ByVal sync_status As Integer, ByVal vendor_id As String, ByVal stockpile_contract_id As String) As transaction_timbangan_revRow
        Dim rowtransaction_timbangan_revRow As transaction_timbangan_revRow = CType(Me.NewRow,transaction_timbangan_revRow)
        Dim columnValuesArray() As Object = New Object() {Nothing, send_weight, bruto_weight, tara_weight, netto_weight, shrink, vehicle_no, driver, status, entry_by, entry_date, note, reject_note, slip, sync_status, vendor_id, stockpile_contract_id}
        rowtransaction_timbangan_revRow.ItemArray = columnValuesArray
        Me.Rows.Add(rowtransaction_timbangan_revRow)
        Return rowtransaction_timbangan_revRow
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Function FindBytransaction_rev_id(ByVal transaction_rev_id As Integer) As transaction_timbangan_revRow
        Return CType(Me.Rows.Find(New Object() {transaction_rev_id}),transaction_timbangan_revRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataTable
        Dim cln As transaction_timbangan_revDataTable = CType(MyBase.Clone,transaction_timbangan_revDataTable)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
        Return New transaction_timbangan_revDataTable()
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.columntransaction_rev_id = MyBase.Columns("transaction_rev_id")
        Me.columnsend_weight = MyBase.Columns("send_weight")
        Me.columnbruto_weight = MyBase.Columns("bruto_weight")
        Me.columntara_weight = MyBase.Columns("tara_weight")
        Me.columnnetto_weight = MyBase.Columns("netto_weight")
        Me.columnshrink = MyBase.Columns("shrink")
        Me.columnvehicle_no = MyBase.Columns("vehicle_no")
        Me.columndriver = MyBase.Columns("driver")
        Me.columnstatus = MyBase.Columns("status")
        Me.columnentry_by = MyBase.Columns("entry_by")
        Me.columnentry_date = MyBase.Columns("entry_date")
        Me.columnnote = MyBase.Columns("note")
        Me.columnreject_note = MyBase.Columns("reject_note")
        Me.columnslip = MyBase.Columns("slip")
        Me.columnsync_status = MyBase.Columns("sync_status")
        Me.columnvendor_id = MyBase.Columns("vendor_id")
        Me.columnstockpile_contract_id = MyBase.Columns("stockpile_contract_id")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.columntransaction_rev_id = New Global.System.Data.DataColumn("transaction_rev_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columntransaction_rev_id)
        Me.columnsend_weight = New Global.System.Data.DataColumn("send_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnsend_weight)
        Me.columnbruto_weight = New Global.System.Data.DataColumn("bruto_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnbruto_weight)
        Me.columntara_weight = New Global.System.Data.DataColumn("tara_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columntara_weight)
        Me.columnnetto_weight = New Global.System.Data.DataColumn("netto_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnnetto_weight)
        Me.columnshrink = New Global.System.Data.DataColumn("shrink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnshrink)
        Me.columnvehicle_no = New Global.System.Data.DataColumn("vehicle_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnvehicle_no)
        Me.columndriver = New Global.System.Data.DataColumn("driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columndriver)
        Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnstatus)
        Me.columnentry_by = New Global.System.Data.DataColumn("entry_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnentry_by)
        Me.columnentry_date = New Global.System.Data.DataColumn("entry_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnentry_date)
        Me.columnnote = New Global.System.Data.DataColumn("note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnnote)
        Me.columnreject_note = New Global.System.Data.DataColumn("reject_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnreject_note)
        Me.columnslip = New Global.System.Data.DataColumn("slip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnslip)
        Me.columnsync_status = New Global.System.Data.DataColumn("sync_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnsync_status)
        Me.columnvendor_id = New Global.System.Data.DataColumn("vendor_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnvendor_id)
        Me.columnstockpile_contract_id = New Global.System.Data.DataColumn("stockpile_contract_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnstockpile_contract_id)
        Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransaction_rev_id}, true))
        Me.columntransaction_rev_id.AutoIncrement = true
        Me.columntransaction_rev_id.AutoIncrementSeed = -1
        Me.columntransaction_rev_id.AutoIncrementStep = -1
        Me.columntransaction_rev_id.AllowDBNull = false
        Me.columntransaction_rev_id.Unique = true
        Me.columnvehicle_no.MaxLength = 10
        Me.columndriver.MaxLength = 100
        Me.columnentry_by.MaxLength = 100
        Me.columnnote.MaxLength = 500
        Me.columnreject_note.MaxLength = 500
        Me.columnslip.MaxLength = 30
        Me.columnvendor_id.MaxLength = 30
        Me.columnstockpile_contract_id.MaxLength = 30
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Function Newtransaction_timbangan_revRow() As transaction_timbangan_revRow
        Return CType(Me.NewRow,transaction_timbangan_revRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
        Return New transaction_timbangan_revRow(builder)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetRowType() As Global.System.Type
        Return GetType(transaction_timbangan_revRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanged(e)
        If (Not (Me.transaction_timbangan_revRowChangedEvent) Is Nothing) Then
            RaiseEvent transaction_timbangan_revRowChanged(Me, New transaction_timbangan_revRowChangeEvent(CType(e.Row,transaction_timbangan_revRow), e.Action))
        End If
    End Sub
    
End Class
End Class
