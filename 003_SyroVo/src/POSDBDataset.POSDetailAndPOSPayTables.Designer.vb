Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class TRN_POSDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TRN_POSDRowChanged As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowDeleting As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowDeleted As TRN_POSDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSDRow(ByVal row As TRN_POSDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_POSDRow( _
                    ByVal POSDNO As System.Guid,  _
                    ByVal parentTRN_POSRowByFK_TRN_POSD_TRN_POS As TRN_POSRow,  _
                    ByVal ITEMNO As Integer,  _
                    ByVal ITEM_CODE As String,  _
                    ByVal ITEM_NAME As String,  _
                    ByVal BARCODE As String,  _
                    ByVal QTY As Integer,  _
                    ByVal ORG_PRICE As Decimal,  _
                    ByVal PRICE As Decimal,  _
                    ByVal ORG_DISCOUNT As Decimal,  _
                    ByVal DISCOUNT As Decimal,  _
                    ByVal TOTALAMT As Decimal,  _
                    ByVal TAXAMT As Decimal,  _
                    ByVal PRMNO As Integer,  _
                    ByVal CREATEUSERNO As Integer,  _
                    ByVal EDITUSERNO As Integer,  _
                    ByVal DELUSERNO As Integer,  _
                    ByVal IS_DELETED As Boolean) As TRN_POSDRow
            Dim rowTRN_POSDRow As TRN_POSDRow = CType(Me.NewRow,TRN_POSDRow)
            rowTRN_POSDRow.ItemArray = New Object() {POSDNO, parentTRN_POSRowByFK_TRN_POSD_TRN_POS(0), ITEMNO, ITEM_CODE, ITEM_NAME, BARCODE, QTY, ORG_PRICE, PRICE, ORG_DISCOUNT, DISCOUNT, TOTALAMT, TAXAMT, PRMNO, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED}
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
            Return New TRN_POSDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPOSDNO = Me.Columns("POSDNO")
            Me.columnPOSNO = Me.Columns("POSNO")
            Me.columnITEMNO = Me.Columns("ITEMNO")
            Me.columnITEM_CODE = Me.Columns("ITEM_CODE")
            Me.columnITEM_NAME = Me.Columns("ITEM_NAME")
            Me.columnBARCODE = Me.Columns("BARCODE")
            Me.columnQTY = Me.Columns("QTY")
            Me.columnORG_PRICE = Me.Columns("ORG_PRICE")
            Me.columnPRICE = Me.Columns("PRICE")
            Me.columnORG_DISCOUNT = Me.Columns("ORG_DISCOUNT")
            Me.columnDISCOUNT = Me.Columns("DISCOUNT")
            Me.columnTOTALAMT = Me.Columns("TOTALAMT")
            Me.columnTAXAMT = Me.Columns("TAXAMT")
            Me.columnPRMNO = Me.Columns("PRMNO")
            Me.columnCREATEUSERNO = Me.Columns("CREATEUSERNO")
            Me.columnEDITUSERNO = Me.Columns("EDITUSERNO")
            Me.columnDELUSERNO = Me.Columns("DELUSERNO")
            Me.columnIS_DELETED = Me.Columns("IS_DELETED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPOSDNO = New Global.System.Data.DataColumn("POSDNO", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOSDNO)
            Me.columnPOSNO = New Global.System.Data.DataColumn("POSNO", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOSNO)
            Me.columnITEMNO = New Global.System.Data.DataColumn("ITEMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnITEMNO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnITEM_NAME)
            Me.columnBARCODE = New Global.System.Data.DataColumn("BARCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBARCODE)
            Me.columnQTY = New Global.System.Data.DataColumn("QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQTY)
            Me.columnORG_PRICE = New Global.System.Data.DataColumn("ORG_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnORG_PRICE)
            Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPRICE)
            Me.columnORG_DISCOUNT = New Global.System.Data.DataColumn("ORG_DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnORG_DISCOUNT)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDISCOUNT)
            Me.columnTOTALAMT = New Global.System.Data.DataColumn("TOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTOTALAMT)
            Me.columnTAXAMT = New Global.System.Data.DataColumn("TAXAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTAXAMT)
            Me.columnPRMNO = New Global.System.Data.DataColumn("PRMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPRMNO)
            Me.columnCREATEUSERNO = New Global.System.Data.DataColumn("CREATEUSERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCREATEUSERNO)
            Me.columnEDITUSERNO = New Global.System.Data.DataColumn("EDITUSERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEDITUSERNO)
            Me.columnDELUSERNO = New Global.System.Data.DataColumn("DELUSERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDELUSERNO)
            Me.columnIS_DELETED = New Global.System.Data.DataColumn("IS_DELETED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIS_DELETED)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPOSDNO}, true))
            Me.columnPOSDNO.AllowDBNull = false
            Me.columnPOSDNO.Unique = true
            Me.columnPOSNO.AllowDBNull = false
            Me.columnITEMNO.AllowDBNull = false
            Me.columnITEM_CODE.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.AllowDBNull = false
            Me.columnITEM_NAME.MaxLength = 50
            Me.columnBARCODE.MaxLength = 20
            Me.columnQTY.AllowDBNull = false
            Me.columnORG_PRICE.AllowDBNull = false
            Me.columnPRICE.AllowDBNull = false
            Me.columnORG_DISCOUNT.AllowDBNull = false
            Me.columnDISCOUNT.AllowDBNull = false
            Me.columnTOTALAMT.AllowDBNull = false
            Me.columnCREATEUSERNO.AllowDBNull = false
            Me.columnIS_DELETED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_POSDRow() As TRN_POSDRow
            Return CType(Me.NewRow,TRN_POSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_POSDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_POSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_POSDRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowChanged(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_POSDRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowChanging(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_POSDRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowDeleted(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_POSDRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowDeleting(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_POSDRow(ByVal row As TRN_POSDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As POSDBDataset = New POSDBDataset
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
            attribute2.FixedValue = "TRN_POSDDataTable"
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
    Partial Public Class TRN_POSPAYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPAYNO As Global.System.Data.DataColumn
        
        Private columnPOSNO As Global.System.Data.DataColumn
        
        Private columnORG_CURR_AMT As Global.System.Data.DataColumn
        
        Private columnCURR_AMT As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnCURR_NAME As Global.System.Data.DataColumn
        
        Private columnCURR_RATE As Global.System.Data.DataColumn
        
        Private columnREFNO As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnPAYAMT As Global.System.Data.DataColumn
        
        Private columnCREATEUSERNO As Global.System.Data.DataColumn
        
        Private columnEDITUSERNO As Global.System.Data.DataColumn
        
        Private columnDELUSERNO As Global.System.Data.DataColumn
        
        Private columnIS_DELETED As Global.System.Data.DataColumn
        
        Private columnCHGAMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_POSPAY"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property PAYNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORG_CURR_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG_CURR_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYAMT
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHGAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHGAMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSPAYRow
            Get
                Return CType(Me.Rows(index),TRN_POSPAYRow)
            End Get
        End Property
        
        Public Event TRN_POSPAYRowChanging As TRN_POSPAYRowChangeEventHandler
        
        Public Event TRN_POSPAYRowChanged As TRN_POSPAYRowChangeEventHandler
        
        Public Event TRN_POSPAYRowDeleting As TRN_POSPAYRowChangeEventHandler
        
        Public Event TRN_POSPAYRowDeleted As TRN_POSPAYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSPAYRow(ByVal row As TRN_POSPAYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_POSPAYRow( _
                    ByVal PAYNO As System.Guid,  _
                    ByVal parentTRN_POSRowByFK_TRN_POSPAY_TRN_POS As TRN_POSRow,  _
                    ByVal ORG_CURR_AMT As Decimal,  _
                    ByVal CURR_AMT As Decimal,  _
                    ByVal CURR_CODE As String,  _
                    ByVal CURR_NAME As String,  _
                    ByVal CURR_RATE As Decimal,  _
                    ByVal REFNO As String,  _
                    ByVal MEMO As String,  _
                    ByVal PAYAMT As Decimal,  _
                    ByVal CREATEUSERNO As Integer,  _
                    ByVal EDITUSERNO As Integer,  _
                    ByVal DELUSERNO As Integer,  _
                    ByVal IS_DELETED As Boolean,  _
                    ByVal CHGAMT As Decimal) As TRN_POSPAYRow
            Dim rowTRN_POSPAYRow As TRN_POSPAYRow = CType(Me.NewRow,TRN_POSPAYRow)
            rowTRN_POSPAYRow.ItemArray = New Object() {PAYNO, parentTRN_POSRowByFK_TRN_POSPAY_TRN_POS(0), ORG_CURR_AMT, CURR_AMT, CURR_CODE, CURR_NAME, CURR_RATE, REFNO, MEMO, PAYAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED, CHGAMT}
            Me.Rows.Add(rowTRN_POSPAYRow)
            Return rowTRN_POSPAYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPAYNO(ByVal PAYNO As System.Guid) As TRN_POSPAYRow
            Return CType(Me.Rows.Find(New Object() {PAYNO}),TRN_POSPAYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_POSPAYDataTable = CType(MyBase.Clone,TRN_POSPAYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_POSPAYDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPAYNO = Me.Columns("PAYNO")
            Me.columnPOSNO = Me.Columns("POSNO")
            Me.columnORG_CURR_AMT = Me.Columns("ORG_CURR_AMT")
            Me.columnCURR_AMT = Me.Columns("CURR_AMT")
            Me.columnCURR_CODE = Me.Columns("CURR_CODE")
            Me.columnCURR_NAME = Me.Columns("CURR_NAME")
            Me.columnCURR_RATE = Me.Columns("CURR_RATE")
            Me.columnREFNO = Me.Columns("REFNO")
            Me.columnMEMO = Me.Columns("MEMO")
            Me.columnPAYAMT = Me.Columns("PAYAMT")
            Me.columnCREATEUSERNO = Me.Columns("CREATEUSERNO")
            Me.columnEDITUSERNO = Me.Columns("EDITUSERNO")
            Me.columnDELUSERNO = Me.Columns("DELUSERNO")
            Me.columnIS_DELETED = Me.Columns("IS_DELETED")
            Me.columnCHGAMT = Me.Columns("CHGAMT")
        End Sub
        
    End Class
    
End Class
