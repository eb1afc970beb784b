Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_POSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPOSNO As Global.System.Data.DataColumn
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnRCPNO As Global.System.Data.DataColumn
        
        Private columnTRAN_DATE As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnSUBTOTAL As Global.System.Data.DataColumn
        
        Private columnORG_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnTOTALAMT As Global.System.Data.DataColumn
        
        Private columnCUSTNO As Global.System.Data.DataColumn
        
        Private columnCUSTNAME As Global.System.Data.DataColumn
        
        Private columnPAYAMT As Global.System.Data.DataColumn
        
        Private columnCHGAMT As Global.System.Data.DataColumn
        
        Private columnGSTRATE As Global.System.Data.DataColumn
        
        Private columnGSTAMT As Global.System.Data.DataColumn
        
        Private columnCREATEUSERNO As Global.System.Data.DataColumn
        
        Private columnEDITUSERNO As Global.System.Data.DataColumn
        
        Private columnDELUSERNO As Global.System.Data.DataColumn
        
        Private columnIS_DELETED As Global.System.Data.DataColumn
        
        Private columnTOTALPAY As Global.System.Data.DataColumn
        
        Private columnTOTALSALES As Global.System.Data.DataColumn
        
        Private columnTOTALCHG As Global.System.Data.DataColumn
        
        Private columnTATALTAX As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property POSNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RCPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTOTAL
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
        Public ReadOnly Property CUSTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHGAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHGAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAMT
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
        Public ReadOnly Property TOTALPAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALPAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALSALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALSALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALCHGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALCHG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TATALTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTATALTAX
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSRow
            Get
                Return CType(Me.Rows(index),TRN_POSRow)
            End Get
        End Property
        
        Public Event TRN_POSRowChanging As TRN_POSRowChangeEventHandler
        Public Event TRN_POSRowChanged As TRN_POSRowChangeEventHandler
        Public Event TRN_POSRowDeleting As TRN_POSRowChangeEventHandler
        Public Event TRN_POSRowDeleted As TRN_POSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSRow(ByVal row As TRN_POSRow)
            Me.Rows.Add(row)
        End Sub
        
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
                    ByVal TOTALCHG As Decimal,  _
                    ByVal TATALTAX As Decimal) As TRN_POSRow
            Dim rowTRN_POSRow As TRN_POSRow = CType(Me.NewRow,TRN_POSRow)
            rowTRN_POSRow.ItemArray = New Object() {POSNO, WHNO, RCPNO, TRAN_DATE, MEMO, SUBTOTAL, ORG_DISCOUNT, DISCOUNT, TOTALAMT, CUSTNO, CUSTNAME, PAYAMT, CHGAMT, GSTRATE, GSTAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED, TOTALPAY, TOTALSALES, TOTALCHG, TATALTAX}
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
            Return New TRN_POSDataTable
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
            Me.columnTATALTAX = MyBase.Columns("TATALTAX")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPOSNO = New Global.System.Data.DataColumn("POSNO", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSNO)
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnRCPNO = New Global.System.Data.DataColumn("RCPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCPNO)
            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            Me.columnSUBTOTAL = New Global.System.Data.DataColumn("SUBTOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTAL)
            Me.columnORG_DISCOUNT = New Global.System.Data.DataColumn("ORG_DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORG_DISCOUNT)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnTOTALAMT = New Global.System.Data.DataColumn("TOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALAMT)
            Me.columnCUSTNO = New Global.System.Data.DataColumn("CUSTNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTNO)
            Me.columnCUSTNAME = New Global.System.Data.DataColumn("CUSTNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTNAME)
            Me.columnPAYAMT = New Global.System.Data.DataColumn("PAYAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYAMT)
            Me.columnCHGAMT = New Global.System.Data.DataColumn("CHGAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHGAMT)
            Me.columnGSTRATE = New Global.System.Data.DataColumn("GSTRATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRATE)
            Me.columnGSTAMT = New Global.System.Data.DataColumn("GSTAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAMT)
            Me.columnCREATEUSERNO = New Global.System.Data.DataColumn("CREATEUSERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATEUSERNO)
            Me.columnEDITUSERNO = New Global.System.Data.DataColumn("EDITUSERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDITUSERNO)
            Me.columnDELUSERNO = New Global.System.Data.DataColumn("DELUSERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELUSERNO)
            Me.columnIS_DELETED = New Global.System.Data.DataColumn("IS_DELETED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_DELETED)
            Me.columnTOTALPAY = New Global.System.Data.DataColumn("TOTALPAY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALPAY)
            Me.columnTOTALSALES = New Global.System.Data.DataColumn("TOTALSALES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALSALES)
            Me.columnTOTALCHG = New Global.System.Data.DataColumn("TOTALCHG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALCHG)
            Me.columnTATALTAX = New Global.System.Data.DataColumn("TATALTAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTATALTAX)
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
            Me.columnTOTALPAY.ReadOnly = true
            Me.columnTOTALSALES.ReadOnly = true
            Me.columnTOTALCHG.ReadOnly = true
            Me.columnTATALTAX.ReadOnly = true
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
        Private Sub InitExpressions()
            Me.TOTALPAYColumn.Expression = "SUM(CHILD(FK_TRN_POSPAY_TRN_POS).PAYAMT)"
            Me.TOTALSALESColumn.Expression = "SUM(CHILD(FK_TRN_POSD_TRN_POS).TOTALAMT)"
            Me.TOTALCHGColumn.Expression = "SUM(CHILD(FK_TRN_POSPAY_TRN_POS).CHGAMT)"
            Me.TATALTAXColumn.Expression = "SUM(CHILD(FK_TRN_POSD_TRN_POS).TAXAMT)"
        End Sub
        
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
    End Class
    
End Class
