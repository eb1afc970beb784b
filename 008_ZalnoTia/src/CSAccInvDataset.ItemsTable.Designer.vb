Option Strict Off
Option Explicit On

Partial Public Class CSAccInvDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_ITEM_TYPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ITEM_TYPERow(ByVal row As MST_ITEM_TYPERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccInvDataset = New CSAccInvDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_ITEM_TYPEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ITEMSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        Private columnITEM_TYPE_NO As Global.System.Data.DataColumn
        
        Private columnUNIT_PRICE As Global.System.Data.DataColumn
        
        Private columnSTD_COST As Global.System.Data.DataColumn
        
        Private columnCOGS_ACC As Global.System.Data.DataColumn
        
        Private columnINV_ACC As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnCOLOR_CODE As Global.System.Data.DataColumn
        
        Private columnSIZE_CODE As Global.System.Data.DataColumn
        
        Private columnITMGRP_CODE As Global.System.Data.DataColumn
        
        Private columnISACTIVE As Global.System.Data.DataColumn
        
        Private columnBARCODE1 As Global.System.Data.DataColumn
        
        Private columnBARCODE2 As Global.System.Data.DataColumn
        
        Private columnBARCODE3 As Global.System.Data.DataColumn
        
        Private columnBARCODE4 As Global.System.Data.DataColumn
        
        Private columnBARCODE5 As Global.System.Data.DataColumn
        
        Private columnCLASS1_CODE As Global.System.Data.DataColumn
        
        Private columnCLASS2_CODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ITEMS"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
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
        Public ReadOnly Property ITEM_TYPE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_TYPE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STD_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTD_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COGS_ACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOGS_ACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV_ACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV_ACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITMGRP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASS1_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS1_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASS2_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS2_CODE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ITEMSRow
            Get
                Return CType(Me.Rows(index),MST_ITEMSRow)
            End Get
        End Property
        
        Public Event MST_ITEMSRowChanging As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowChanged As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowDeleting As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowDeleted As MST_ITEMSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ITEMSRow(ByVal row As MST_ITEMSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ITEMSRow( _
                    ByVal ITEM_NO As Integer,  _
                    ByVal ITEM_CODE As String,  _
                    ByVal ITEM_NAME As String,  _
                    ByVal parentMST_ITEM_TYPERowByFK_MST_ITEMS_MST_ITEM_TYPE As MST_ITEM_TYPERow,  _
                    ByVal UNIT_PRICE As Decimal,  _
                    ByVal STD_COST As Decimal,  _
                    ByVal parentMST_ACCOUNTRowByFK_MST_ITEMS_COGS_ACC As MST_ACCOUNTRow,  _
                    ByVal parentMST_ACCOUNTRowByFK_MST_ITEMS_INV_ACC As MST_ACCOUNTRow,  _
                    ByVal MEMO As String,  _
                    ByVal parentMST_ITMCOLORRowByFK_MST_ITEMS_MST_ITMCOLOR As MST_ITMCOLORRow,  _
                    ByVal parentMST_ITMSIZERowByFK_MST_ITEMS_MST_ITMSIZE As MST_ITMSIZERow,  _
                    ByVal parentMST_ITMGRPRowByFK_MST_ITEMS_MST_ITMGRP As MST_ITMGRPRow,  _
                    ByVal ISACTIVE As Boolean,  _
                    ByVal BARCODE1 As String,  _
                    ByVal BARCODE2 As String,  _
                    ByVal BARCODE3 As String,  _
                    ByVal BARCODE4 As String,  _
                    ByVal BARCODE5 As String,  _
                    ByVal parentMST_CLASS1RowByFK_MST_ITEMS_MST_CLASS1 As MST_CLASS1Row,  _
                    ByVal parentMST_CLASS2RowByFK_MST_ITEMS_MST_CLASS2 As MST_CLASS2Row) As MST_ITEMSRow
            Dim rowMST_ITEMSRow As MST_ITEMSRow = CType(Me.NewRow,MST_ITEMSRow)
            Dim columnValuesArray() As Object = New Object() {ITEM_NO, ITEM_CODE, ITEM_NAME, parentMST_ITEM_TYPERowByFK_MST_ITEMS_MST_ITEM_TYPE(0), UNIT_PRICE, STD_COST, parentMST_ACCOUNTRowByFK_MST_ITEMS_COGS_ACC(0), parentMST_ACCOUNTRowByFK_MST_ITEMS_INV_ACC(0), MEMO, parentMST_ITMCOLORRowByFK_MST_ITEMS_MST_ITMCOLOR(0), parentMST_ITMSIZERowByFK_MST_ITEMS_MST_ITMSIZE(0), parentMST_ITMGRPRowByFK_MST_ITEMS_MST_ITMGRP(0), ISACTIVE, BARCODE1, BARCODE2, BARCODE3, BARCODE4, BARCODE5, parentMST_CLASS1RowByFK_MST_ITEMS_MST_CLASS1(0), parentMST_CLASS2RowByFK_MST_ITEMS_MST_CLASS2(0)}
            rowMST_ITEMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_ITEMSRow)
            Return rowMST_ITEMSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByITEM_NO(ByVal ITEM_NO As Integer) As MST_ITEMSRow
            Return CType(Me.Rows.Find(New Object() {ITEM_NO}),MST_ITEMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ITEMSDataTable = CType(MyBase.Clone,MST_ITEMSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ITEMSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnITEM_TYPE_NO = MyBase.Columns("ITEM_TYPE_NO")
            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")
            Me.columnSTD_COST = MyBase.Columns("STD_COST")
            Me.columnCOGS_ACC = MyBase.Columns("COGS_ACC")
            Me.columnINV_ACC = MyBase.Columns("INV_ACC")
            Me.columnMEMO = MyBase.Columns("MEMO")
            Me.columnCOLOR_CODE = MyBase.Columns("COLOR_CODE")
            Me.columnSIZE_CODE = MyBase.Columns("SIZE_CODE")
            Me.columnITMGRP_CODE = MyBase.Columns("ITMGRP_CODE")
            Me.columnISACTIVE = MyBase.Columns("ISACTIVE")
            Me.columnBARCODE1 = MyBase.Columns("BARCODE1")
            Me.columnBARCODE2 = MyBase.Columns("BARCODE2")
            Me.columnBARCODE3 = MyBase.Columns("BARCODE3")
            Me.columnBARCODE4 = MyBase.Columns("BARCODE4")
            Me.columnBARCODE5 = MyBase.Columns("BARCODE5")
            Me.columnCLASS1_CODE = MyBase.Columns("CLASS1_CODE")
            Me.columnCLASS2_CODE = MyBase.Columns("CLASS2_CODE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            Me.columnITEM_TYPE_NO = New Global.System.Data.DataColumn("ITEM_TYPE_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_TYPE_NO)
            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_PRICE)
            Me.columnSTD_COST = New Global.System.Data.DataColumn("STD_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTD_COST)
            Me.columnCOGS_ACC = New Global.System.Data.DataColumn("COGS_ACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOGS_ACC)
            Me.columnINV_ACC = New Global.System.Data.DataColumn("INV_ACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV_ACC)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            Me.columnCOLOR_CODE = New Global.System.Data.DataColumn("COLOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_CODE)
            Me.columnSIZE_CODE = New Global.System.Data.DataColumn("SIZE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_CODE)
            Me.columnITMGRP_CODE = New Global.System.Data.DataColumn("ITMGRP_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMGRP_CODE)
            Me.columnISACTIVE = New Global.System.Data.DataColumn("ISACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISACTIVE)
            Me.columnBARCODE1 = New Global.System.Data.DataColumn("BARCODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE1)
            Me.columnBARCODE2 = New Global.System.Data.DataColumn("BARCODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE2)
            Me.columnBARCODE3 = New Global.System.Data.DataColumn("BARCODE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE3)
            Me.columnBARCODE4 = New Global.System.Data.DataColumn("BARCODE4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE4)
            Me.columnBARCODE5 = New Global.System.Data.DataColumn("BARCODE5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE5)
            Me.columnCLASS1_CODE = New Global.System.Data.DataColumn("CLASS1_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS1_CODE)
            Me.columnCLASS2_CODE = New Global.System.Data.DataColumn("CLASS2_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS2_CODE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITEM_NO}, true))
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_NO.Unique = true
            Me.columnITEM_CODE.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.MaxLength = 50
            Me.columnITEM_TYPE_NO.AllowDBNull = false
            Me.columnUNIT_PRICE.AllowDBNull = false
            Me.columnSTD_COST.AllowDBNull = false
            Me.columnCOGS_ACC.AllowDBNull = false
            Me.columnCOGS_ACC.MaxLength = 10
            Me.columnINV_ACC.AllowDBNull = false
            Me.columnINV_ACC.MaxLength = 10
            Me.columnMEMO.MaxLength = 255
            Me.columnCOLOR_CODE.MaxLength = 10
            Me.columnSIZE_CODE.MaxLength = 10
            Me.columnITMGRP_CODE.MaxLength = 10
            Me.columnISACTIVE.AllowDBNull = false
            Me.columnBARCODE1.MaxLength = 20
            Me.columnBARCODE2.MaxLength = 20
            Me.columnBARCODE3.MaxLength = 20
            Me.columnBARCODE4.MaxLength = 20
            Me.columnBARCODE5.MaxLength = 20
            Me.columnCLASS1_CODE.MaxLength = 10
            Me.columnCLASS2_CODE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ITEMSRow() As MST_ITEMSRow
            Return CType(Me.NewRow,MST_ITEMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ITEMSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ITEMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ITEMSRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowChanged(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ITEMSRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowChanging(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ITEMSRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowDeleted(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ITEMSRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowDeleting(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ITEMSRow(ByVal row As MST_ITEMSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccInvDataset = New CSAccInvDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_ITEMSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ITMCOLORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOLOR_CODE As Global.System.Data.DataColumn
        
        Private columnCOLOR_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ITMCOLOR"
            Me.BeginInit
            Me.InitClass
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
        
        Public Event MST_ITMCOLORRowChanging As MST_ITMCOLORRowChangeEventHandler
        
        Public Event MST_ITMCOLORRowChanged As MST_ITMCOLORRowChangeEventHandler
        
        Public Event MST_ITMCOLORRowDeleting As MST_ITMCOLORRowChangeEventHandler
        
        Public Event MST_ITMCOLORRowDeleted As MST_ITMCOLORRowChangeEventHandler
        
    End Class
    
End Class
