' Completes the bank table of CSARChequeDataset with row management, schema setup and XML schema
' support. InitClass builds four required columns, and BANKNO is a primary key that the caller
' supplies. InitVars rebinds the cached column fields after Clone, and the OnRow overrides raise
' base row events again as typed MST_BANK events. GetTypedTableSchema describes the table to XML
' serialization as a wildcard sequence plus attributes naming the dataset namespace and the table
' type.
Imports System

Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_BANKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_BANKRow(ByVal row As MST_BANKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMST_BANKRow(ByVal BANKNO As Integer, ByVal BANK_CODE As String, ByVal BANK_NAME As String, ByVal ACC_CODE As String) As MST_BANKRow
            Dim rowMST_BANKRow As MST_BANKRow = CType(Me.NewRow,MST_BANKRow)
            rowMST_BANKRow.ItemArray = New Object() {BANKNO, BANK_CODE, BANK_NAME, ACC_CODE}
            Me.Rows.Add(rowMST_BANKRow)
            Return rowMST_BANKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByBANKNO(ByVal BANKNO As Integer) As MST_BANKRow
            Return CType(Me.Rows.Find(New Object() {BANKNO}),MST_BANKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_BANKDataTable = CType(MyBase.Clone,MST_BANKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_BANKDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnBANKNO = MyBase.Columns("BANKNO")
            Me.columnBANK_CODE = MyBase.Columns("BANK_CODE")
            Me.columnBANK_NAME = MyBase.Columns("BANK_NAME")
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnBANKNO = New Global.System.Data.DataColumn("BANKNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKNO)
            Me.columnBANK_CODE = New Global.System.Data.DataColumn("BANK_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_CODE)
            Me.columnBANK_NAME = New Global.System.Data.DataColumn("BANK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_NAME)
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            ' True makes BANKNO the primary key that FindByBANKNO relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBANKNO}, true))
            Me.columnBANKNO.AllowDBNull = false
            Me.columnBANKNO.Unique = true
            Me.columnBANK_CODE.AllowDBNull = false
            Me.columnBANK_CODE.MaxLength = 10
            Me.columnBANK_NAME.AllowDBNull = false
            Me.columnBANK_NAME.MaxLength = 50
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_BANKRow() As MST_BANKRow
            Return CType(Me.NewRow,MST_BANKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_BANKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_BANKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_BANKRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowChanged(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_BANKRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowChanging(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_BANKRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowDeleted(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_BANKRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowDeleting(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_BANKRow(ByVal row As MST_BANKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSARChequeDataset = New CSARChequeDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard, for the XML Schema namespace, may occur zero or more times;
            ' Decimal.MaxValue stands for unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard, for the diffgram namespace, must occur at least once. Both
            ' wildcards are processed laxly, so content is validated only where a schema for it is
            ' known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' These fixed attributes let a reader match the content to the dataset's namespace and
            ' to MST_BANKDataTable.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_BANKDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
