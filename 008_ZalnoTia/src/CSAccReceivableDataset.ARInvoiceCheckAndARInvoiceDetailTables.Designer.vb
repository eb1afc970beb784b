Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckARInvExistsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CheckARInvExistsRowChanged(Me, New CheckARInvExistsRowChangeEvent(CType(e.Row,CheckARInvExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CheckARInvExistsRowChanging(Me, New CheckARInvExistsRowChangeEvent(CType(e.Row,CheckARInvExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CheckARInvExistsRowDeleted(Me, New CheckARInvExistsRowChangeEvent(CType(e.Row,CheckARInvExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CheckARInvExistsRowDeleting(Me, New CheckARInvExistsRowChangeEvent(CType(e.Row,CheckARInvExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCheckARInvExistsRow(ByVal row As CheckARInvExistsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "CheckARInvExistsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TRN_ARINVDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnARINVDNO As Global.System.Data.DataColumn
        
        Private columnARINVNO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        Private columnUNIT_PRICE As Global.System.Data.DataColumn
        
        Private columnQTY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnTAX_CODE1 As Global.System.Data.DataColumn
        
        Private columnPRICEWTAX As Global.System.Data.DataColumn
        
        Private columnTAX_RATE1 As Global.System.Data.DataColumn
        
        Private columnTAX_AMT1 As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMT As Global.System.Data.DataColumn
        
        Private columnDOMESTIC_AMT As Global.System.Data.DataColumn
        
        Private columnPARENT_TAX_CODE1 As Global.System.Data.DataColumn
        
        Private columnPARENT_TAX_CODE2 As Global.System.Data.DataColumn
        
        Private columnPARENT_TAX_RATE1 As Global.System.Data.DataColumn
        
        Private columnPARENT_TAX_RATE2 As Global.System.Data.DataColumn
        
        Private columnPARENT_TAX_AMT2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal withExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_ARINVD"
            Me.BeginInit
            Me.InitClass
            If withExpressions Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARINVDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARINVDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARINVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRICEWTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICEWTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_RATE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_AMT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_AMT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMESTIC_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMESTIC_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARENT_TAX_CODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_TAX_CODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARENT_TAX_CODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_TAX_CODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARENT_TAX_RATE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_TAX_RATE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARENT_TAX_RATE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_TAX_RATE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARENT_TAX_AMT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_TAX_AMT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ARINVDRow
            Get
                Return CType(Me.Rows(index),TRN_ARINVDRow)
            End Get
        End Property
        
        Public Event TRN_ARINVDRowChanging As TRN_ARINVDRowChangeEventHandler
        
        Public Event TRN_ARINVDRowChanged As TRN_ARINVDRowChangeEventHandler
        
        Public Event TRN_ARINVDRowDeleting As TRN_ARINVDRowChangeEventHandler
        
        Public Event TRN_ARINVDRowDeleted As TRN_ARINVDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ARINVDRow(ByVal row As TRN_ARINVDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ARINVDRow(ByVal ARINVDNO As Integer, ByVal parentTRN_ARINVRowByFK_TRN_ARINVD_TRN_ARINV As TRN_ARINVRow, ByVal ITEM_CODE As String, ByVal ITEM_NAME As String, ByVal UNIT_PRICE As Decimal, ByVal QTY As Integer, ByVal DISCOUNT As Decimal, ByVal TAX_CODE1 As String, ByVal PRICEWTAX As Decimal, ByVal TAX_RATE1 As Double, ByVal TAX_AMT1 As Decimal, ByVal TOTAL_AMT As Decimal, ByVal DOMESTIC_AMT As Decimal, ByVal PARENT_TAX_CODE1 As String, ByVal PARENT_TAX_CODE2 As String, ByVal PARENT_TAX_RATE1 As Double, ByVal PARENT_TAX_RATE2 As Double, ByVal PARENT_TAX_AMT2 As Decimal) As TRN_ARINVDRow
            Dim rowTRN_ARINVDRow As TRN_ARINVDRow = CType(Me.NewRow,TRN_ARINVDRow)
            Dim columnValuesArray() As Object = New Object() {ARINVDNO, parentTRN_ARINVRowByFK_TRN_ARINVD_TRN_ARINV(0), ITEM_CODE, ITEM_NAME, UNIT_PRICE, QTY, DISCOUNT, TAX_CODE1, PRICEWTAX, TAX_RATE1, TAX_AMT1, TOTAL_AMT, DOMESTIC_AMT, PARENT_TAX_CODE1, PARENT_TAX_CODE2, PARENT_TAX_RATE1, PARENT_TAX_RATE2, PARENT_TAX_AMT2}
            rowTRN_ARINVDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ARINVDRow)
            Return rowTRN_ARINVDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByARINVDNO(ByVal ARINVDNO As Integer) As TRN_ARINVDRow
            Return CType(Me.Rows.Find(New Object() {ARINVDNO}),TRN_ARINVDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ARINVDDataTable = CType(MyBase.Clone,TRN_ARINVDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ARINVDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnARINVDNO = MyBase.Columns("ARINVDNO")
            Me.columnARINVNO = MyBase.Columns("ARINVNO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnTAX_CODE1 = MyBase.Columns("TAX_CODE1")
            Me.columnPRICEWTAX = MyBase.Columns("PRICEWTAX")
            Me.columnTAX_RATE1 = MyBase.Columns("TAX_RATE1")
            Me.columnTAX_AMT1 = MyBase.Columns("TAX_AMT1")
            Me.columnTOTAL_AMT = MyBase.Columns("TOTAL_AMT")
            Me.columnDOMESTIC_AMT = MyBase.Columns("DOMESTIC_AMT")
            Me.columnPARENT_TAX_CODE1 = MyBase.Columns("PARENT_TAX_CODE1")
            Me.columnPARENT_TAX_CODE2 = MyBase.Columns("PARENT_TAX_CODE2")
            Me.columnPARENT_TAX_RATE1 = MyBase.Columns("PARENT_TAX_RATE1")
            Me.columnPARENT_TAX_RATE2 = MyBase.Columns("PARENT_TAX_RATE2")
            Me.columnPARENT_TAX_AMT2 = MyBase.Columns("PARENT_TAX_AMT2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnARINVDNO = New Global.System.Data.DataColumn("ARINVDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVDNO)
            Me.columnARINVNO = New Global.System.Data.DataColumn("ARINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVNO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_PRICE)
            Me.columnQTY = New Global.System.Data.DataColumn("QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnTAX_CODE1 = New Global.System.Data.DataColumn("TAX_CODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE1)
            Me.columnPRICEWTAX = New Global.System.Data.DataColumn("PRICEWTAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICEWTAX)
            Me.columnTAX_RATE1 = New Global.System.Data.DataColumn("TAX_RATE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE1)
            Me.columnTAX_AMT1 = New Global.System.Data.DataColumn("TAX_AMT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_AMT1)
            Me.columnTOTAL_AMT = New Global.System.Data.DataColumn("TOTAL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMT)
            Me.columnDOMESTIC_AMT = New Global.System.Data.DataColumn("DOMESTIC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_AMT)
            Me.columnPARENT_TAX_CODE1 = New Global.System.Data.DataColumn("PARENT_TAX_CODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_TAX_CODE1)
            Me.columnPARENT_TAX_CODE2 = New Global.System.Data.DataColumn("PARENT_TAX_CODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_TAX_CODE2)
            Me.columnPARENT_TAX_RATE1 = New Global.System.Data.DataColumn("PARENT_TAX_RATE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_TAX_RATE1)
            Me.columnPARENT_TAX_RATE2 = New Global.System.Data.DataColumn("PARENT_TAX_RATE2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_TAX_RATE2)
            Me.columnPARENT_TAX_AMT2 = New Global.System.Data.DataColumn("PARENT_TAX_AMT2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_TAX_AMT2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARINVDNO}, true))
            Me.columnARINVDNO.AllowDBNull = false
            Me.columnARINVDNO.Unique = true
            Me.columnARINVNO.AllowDBNull = false
            Me.columnITEM_CODE.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.MaxLength = 50
            Me.columnUNIT_PRICE.AllowDBNull = false
            Me.columnQTY.AllowDBNull = false
            Me.columnDISCOUNT.AllowDBNull = false
            Me.columnTAX_CODE1.MaxLength = 10
            Me.columnTOTAL_AMT.ReadOnly = true
            Me.columnDOMESTIC_AMT.ReadOnly = true
            Me.columnPARENT_TAX_CODE1.ReadOnly = true
            Me.columnPARENT_TAX_CODE1.MaxLength = 10
            Me.columnPARENT_TAX_CODE2.ReadOnly = true
            Me.columnPARENT_TAX_CODE2.MaxLength = 10
            Me.columnPARENT_TAX_RATE1.ReadOnly = true
            Me.columnPARENT_TAX_RATE2.ReadOnly = true
            Me.columnPARENT_TAX_AMT2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ARINVDRow() As TRN_ARINVDRow
            Return CType(Me.NewRow,TRN_ARINVDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ARINVDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ARINVDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TOTAL_AMTColumn.Expression = "(UNIT_PRICE * QTY) - (UNIT_PRICE * QTY * DISCOUNT /100)"
            Me.DOMESTIC_AMTColumn.Expression = "TOTAL_AMT * PARENT(FK_TRN_ARINVD_TRN_ARINV).CURR_RATE"
            Me.PARENT_TAX_CODE1Column.Expression = "PARENT(FK_TRN_ARINVD_TRN_ARINV).TAX_CODE1"
            Me.PARENT_TAX_CODE2Column.Expression = "PARENT(FK_TRN_ARINVD_TRN_ARINV).TAX_CODE2"
            Me.PARENT_TAX_RATE1Column.Expression = "PARENT(FK_TRN_ARINVD_TRN_ARINV).TAX_RATE1"
            Me.PARENT_TAX_RATE2Column.Expression = "PARENT(FK_TRN_ARINVD_TRN_ARINV).TAX_RATE2"
            Me.PARENT_TAX_AMT2Column.Expression = "PARENT(FK_TRN_ARINVD_TRN_ARINV).TAX_AMT2"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TRN_ARINVDRowChanged(Me, New TRN_ARINVDRowChangeEvent(CType(e.Row,TRN_ARINVDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TRN_ARINVDRowChanging(Me, New TRN_ARINVDRowChangeEvent(CType(e.Row,TRN_ARINVDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TRN_ARINVDRowDeleted(Me, New TRN_ARINVDRowChangeEvent(CType(e.Row,TRN_ARINVDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TRN_ARINVDRowDeleting(Me, New TRN_ARINVDRowChangeEvent(CType(e.Row,TRN_ARINVDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ARINVDRow(ByVal row As TRN_ARINVDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "TRN_ARINVDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
