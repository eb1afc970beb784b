Option Strict Off
Option Explicit On

Partial Public Class GALNODEXDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_POSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_POSRow( _
                    ByVal POSNO As System.Guid,  _
                    ByVal WHNO As Integer,  _
                    ByVal RCPNO As Integer,  _
                    ByVal TRAN_DATE As Date,  _
                    ByVal MEMO As String,  _
                    ByVal SUBTOTAL As Decimal,  _
                    ByVal ORG_DISCOUNT As Decimal,  _
                    ByVal DISCOUNT As Decimal,  _
                    ByVal TOTALAMT As Decimal,  _
                    ByVal CUSTNO As Integer,  _
                    ByVal CUSTNAME As String,  _
                    ByVal PAYAMT As Decimal,  _
                    ByVal CHGAMT As Decimal,  _
                    ByVal GSTRATE As Decimal,  _
                    ByVal GSTAMT As Decimal,  _
                    ByVal CREATEUSERNO As Integer,  _
                    ByVal EDITUSERNO As Integer,  _
                    ByVal DELUSERNO As Integer,  _
                    ByVal IS_DELETED As Boolean,  _
                    ByVal TOTALPAY As Decimal,  _
                    ByVal TOTALSALES As Decimal,  _
                    ByVal TOTALCHG As Decimal) As TRN_POSRow
            Dim rowTRN_POSRow As TRN_POSRow = CType(Me.NewRow,TRN_POSRow)
            Dim columnValuesArray() As Object = New Object() {POSNO, WHNO, RCPNO, TRAN_DATE, MEMO, SUBTOTAL, ORG_DISCOUNT, DISCOUNT, TOTALAMT, CUSTNO, CUSTNAME, PAYAMT, CHGAMT, GSTRATE, GSTAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED, TOTALPAY, TOTALSALES, TOTALCHG}
            rowTRN_POSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_POSRow)
            Return rowTRN_POSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPOSNO(ByVal POSNO As System.Guid) As TRN_POSRow
            Return CType(Me.Rows.Find(New Object() {POSNO}),TRN_POSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_POSDataTable = CType(MyBase.Clone,TRN_POSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_POSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPOSNO = MyBase.Columns("POSNO")
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnRCPNO = MyBase.Columns("RCPNO")
            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")
            Me.columnMEMO = MyBase.Columns("MEMO")
            Me.columnSUBTOTAL = MyBase.Columns("SUBTOTAL")
            Me.columnORG_DISCOUNT = MyBase.Columns("ORG_DISCOUNT")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnTOTALAMT = MyBase.Columns("TOTALAMT")
            Me.columnCUSTNO = MyBase.Columns("CUSTNO")
            Me.columnCUSTNAME = MyBase.Columns("CUSTNAME")
            Me.columnPAYAMT = MyBase.Columns("PAYAMT")
            Me.columnCHGAMT = MyBase.Columns("CHGAMT")
            Me.columnGSTRATE = MyBase.Columns("GSTRATE")
            Me.columnGSTAMT = MyBase.Columns("GSTAMT")
            Me.columnCREATEUSERNO = MyBase.Columns("CREATEUSERNO")
            Me.columnEDITUSERNO = MyBase.Columns("EDITUSERNO")
            Me.columnDELUSERNO = MyBase.Columns("DELUSERNO")
            Me.columnIS_DELETED = MyBase.Columns("IS_DELETED")
            Me.columnTOTALPAY = MyBase.Columns("TOTALPAY")
            Me.columnTOTALSALES = MyBase.Columns("TOTALSALES")
            Me.columnTOTALCHG = MyBase.Columns("TOTALCHG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPOSNO = New Global.System.Data.DataColumn("POSNO", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSNO)
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnRCPNO = New Global.System.Data.DataColumn("RCPNO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCPNO)
            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            Me.columnSUBTOTAL = New Global.System.Data.DataColumn("SUBTOTAL", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTAL)
            Me.columnORG_DISCOUNT = New Global.System.Data.DataColumn("ORG_DISCOUNT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORG_DISCOUNT)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnTOTALAMT = New Global.System.Data.DataColumn("TOTALAMT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALAMT)
            Me.columnCUSTNO = New Global.System.Data.DataColumn("CUSTNO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTNO)
            Me.columnCUSTNAME = New Global.System.Data.DataColumn("CUSTNAME", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTNAME)
            Me.columnPAYAMT = New Global.System.Data.DataColumn("PAYAMT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYAMT)
            Me.columnCHGAMT = New Global.System.Data.DataColumn("CHGAMT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHGAMT)
            Me.columnGSTRATE = New Global.System.Data.DataColumn("GSTRATE", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRATE)
            Me.columnGSTAMT = New Global.System.Data.DataColumn("GSTAMT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAMT)
            Me.columnCREATEUSERNO = New Global.System.Data.DataColumn("CREATEUSERNO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATEUSERNO)
            Me.columnEDITUSERNO = New Global.System.Data.DataColumn("EDITUSERNO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDITUSERNO)
            Me.columnDELUSERNO = New Global.System.Data.DataColumn("DELUSERNO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELUSERNO)
            Me.columnIS_DELETED = New Global.System.Data.DataColumn("IS_DELETED", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_DELETED)
            Me.columnTOTALPAY = New Global.System.Data.DataColumn("TOTALPAY", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALPAY)
            Me.columnTOTALSALES = New Global.System.Data.DataColumn("TOTALSALES", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALSALES)
            Me.columnTOTALCHG = New Global.System.Data.DataColumn("TOTALCHG", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALCHG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPOSNO}, true))
            Me.columnPOSNO.AllowDBNull = false
            Me.columnPOSNO.Unique = true
            Me.columnWHNO.AllowDBNull = false
            Me.columnRCPNO.AllowDBNull = false
            Me.columnTRAN_DATE.AllowDBNull = false
            Me.columnMEMO.MaxLength = 150
            Me.columnSUBTOTAL.AllowDBNull = false
            Me.columnORG_DISCOUNT.AllowDBNull = false
            Me.columnDISCOUNT.AllowDBNull = false
            Me.columnTOTALAMT.AllowDBNull = false
            Me.columnCUSTNAME.MaxLength = 50
            Me.columnPAYAMT.AllowDBNull = false
            Me.columnCHGAMT.AllowDBNull = false
            Me.columnCREATEUSERNO.AllowDBNull = false
            Me.columnIS_DELETED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_POSRow() As TRN_POSRow
            Return CType(Me.NewRow,TRN_POSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_POSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_POSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_POSRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowChanged(Me, New TRN_POSRowChangeEvent(CType(e.Row,TRN_POSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_POSRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowChanging(Me, New TRN_POSRowChangeEvent(CType(e.Row,TRN_POSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_POSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowDeleted(Me, New TRN_POSRowChangeEvent(CType(e.Row,TRN_POSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_POSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowDeleting(Me, New TRN_POSRowChangeEvent(CType(e.Row,TRN_POSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_POSRow(ByVal row As TRN_POSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GALNODEXDataset = New GALNODEXDataset()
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
            attribute2.FixedValue = "TRN_POSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TRN_POSDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPOSDNO As Global.System.Data.DataColumn
        
        Private columnPOSNO As Global.System.Data.DataColumn
        
        Private columnITEMNO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        Private columnBARCODE As Global.System.Data.DataColumn
        
        Private columnQTY As Global.System.Data.DataColumn
        
        Private columnORG_PRICE As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
        Private columnORG_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnTOTALAMT As Global.System.Data.DataColumn
        
        Private columnTAXAMT As Global.System.Data.DataColumn
        
        Private columnPRMNO As Global.System.Data.DataColumn
        
        Private columnCREATEUSERNO As Global.System.Data.DataColumn
        
        Private columnEDITUSERNO As Global.System.Data.DataColumn
        
        Private columnDELUSERNO As Global.System.Data.DataColumn
        
        Private columnIS_DELETED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_POSD"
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
        Public ReadOnly Property POSDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMNO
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
        Public ReadOnly Property BARCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORG_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORG_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATEUSERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATEUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDITUSERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDITUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DELUSERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_DELETED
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSDRow
            Get
                Return CType(Me.Rows(index),TRN_POSDRow)
            End Get
        End Property
        
        Public Event TRN_POSDRowChanging As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowChanged As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowDeleting As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowDeleted As TRN_POSDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSDRow(ByVal row As TRN_POSDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_POSDRow(ByVal POSDNO As System.Guid, ByVal parentTRN_POSRowByFK_TRN_POSD_TRN_POS As TRN_POSRow, ByVal ITEMNO As Integer, ByVal ITEM_CODE As String, ByVal ITEM_NAME As String, ByVal BARCODE As String, ByVal QTY As Integer, ByVal ORG_PRICE As Decimal, ByVal PRICE As Decimal, ByVal ORG_DISCOUNT As Decimal, ByVal DISCOUNT As Decimal, ByVal TOTALAMT As Decimal, ByVal TAXAMT As Decimal, ByVal PRMNO As Integer, ByVal CREATEUSERNO As Integer, ByVal EDITUSERNO As Integer, ByVal DELUSERNO As Integer, ByVal IS_DELETED As Boolean) As TRN_POSDRow
            Dim rowTRN_POSDRow As TRN_POSDRow = CType(Me.NewRow,TRN_POSDRow)
            Dim columnValuesArray() As Object = New Object() {POSDNO, parentTRN_POSRowByFK_TRN_POSD_TRN_POS(0), ITEMNO, ITEM_CODE, ITEM_NAME, BARCODE, QTY, ORG_PRICE, PRICE, ORG_DISCOUNT, DISCOUNT, TOTALAMT, TAXAMT, PRMNO, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED}
            rowTRN_POSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_POSDRow)
            Return rowTRN_POSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPOSDNO(ByVal POSDNO As System.Guid) As TRN_POSDRow
            Return CType(Me.Rows.Find(New Object() {POSDNO}),TRN_POSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_POSDDataTable = CType(MyBase.Clone,TRN_POSDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_POSDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPOSDNO = MyBase.Columns("POSDNO")
            Me.columnPOSNO = MyBase.Columns("POSNO")
            Me.columnITEMNO = MyBase.Columns("ITEMNO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnBARCODE = MyBase.Columns("BARCODE")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnORG_PRICE = MyBase.Columns("ORG_PRICE")
            Me.columnPRICE = MyBase.Columns("PRICE")
            Me.columnORG_DISCOUNT = MyBase.Columns("ORG_DISCOUNT")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnTOTALAMT = MyBase.Columns("TOTALAMT")
            Me.columnTAXAMT = MyBase.Columns("TAXAMT")
            Me.columnPRMNO = MyBase.Columns("PRMNO")
            Me.columnCREATEUSERNO = MyBase.Columns("CREATEUSERNO")
            Me.columnEDITUSERNO = MyBase.Columns("EDITUSERNO")
            Me.columnDELUSERNO = MyBase.Columns("DELUSERNO")
            Me.columnIS_DELETED = MyBase.Columns("IS_DELETED")
        End Sub
        
    End Class
    
End Class
