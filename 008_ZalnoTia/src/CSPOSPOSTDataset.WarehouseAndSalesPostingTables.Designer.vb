Option Strict Off
Option Explicit On

Partial Public Class CSPOSPOSTDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_WAREHOUSEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_WAREHOUSERow
            Get
                Return CType(Me.Rows(index),MST_WAREHOUSERow)
            End Get
        End Property
        
        Public Event MST_WAREHOUSERowChanging As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowChanged As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowDeleting As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowDeleted As MST_WAREHOUSERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_WAREHOUSERow(ByVal WHNO As Integer, ByVal WH_NAME As String, ByVal WH_ADDR1 As String, ByVal WH_ADDR2 As String, ByVal WH_ADDR3 As String, ByVal WH_ADDR4 As String, ByVal WH_PHONE As String, ByVal WH_FAX As String, ByVal CONTACT As String) As MST_WAREHOUSERow
            Dim rowMST_WAREHOUSERow As MST_WAREHOUSERow = CType(Me.NewRow,MST_WAREHOUSERow)
            Dim columnValuesArray() As Object = New Object() {WHNO, WH_NAME, WH_ADDR1, WH_ADDR2, WH_ADDR3, WH_ADDR4, WH_PHONE, WH_FAX, CONTACT}
            rowMST_WAREHOUSERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_WAREHOUSERow)
            Return rowMST_WAREHOUSERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWHNO(ByVal WHNO As Integer) As MST_WAREHOUSERow
            Return CType(Me.Rows.Find(New Object() {WHNO}),MST_WAREHOUSERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_WAREHOUSEDataTable = CType(MyBase.Clone,MST_WAREHOUSEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_WAREHOUSEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnWH_NAME = MyBase.Columns("WH_NAME")
            Me.columnWH_ADDR1 = MyBase.Columns("WH_ADDR1")
            Me.columnWH_ADDR2 = MyBase.Columns("WH_ADDR2")
            Me.columnWH_ADDR3 = MyBase.Columns("WH_ADDR3")
            Me.columnWH_ADDR4 = MyBase.Columns("WH_ADDR4")
            Me.columnWH_PHONE = MyBase.Columns("WH_PHONE")
            Me.columnWH_FAX = MyBase.Columns("WH_FAX")
            Me.columnCONTACT = MyBase.Columns("CONTACT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnWH_NAME = New Global.System.Data.DataColumn("WH_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_NAME)
            Me.columnWH_ADDR1 = New Global.System.Data.DataColumn("WH_ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR1)
            Me.columnWH_ADDR2 = New Global.System.Data.DataColumn("WH_ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR2)
            Me.columnWH_ADDR3 = New Global.System.Data.DataColumn("WH_ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR3)
            Me.columnWH_ADDR4 = New Global.System.Data.DataColumn("WH_ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR4)
            Me.columnWH_PHONE = New Global.System.Data.DataColumn("WH_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_PHONE)
            Me.columnWH_FAX = New Global.System.Data.DataColumn("WH_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_FAX)
            Me.columnCONTACT = New Global.System.Data.DataColumn("CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWHNO}, true))
            Me.columnWHNO.AllowDBNull = false
            Me.columnWHNO.Unique = true
            Me.columnWH_NAME.MaxLength = 50
            Me.columnWH_ADDR1.MaxLength = 50
            Me.columnWH_ADDR2.MaxLength = 50
            Me.columnWH_ADDR3.MaxLength = 50
            Me.columnWH_ADDR4.MaxLength = 50
            Me.columnWH_PHONE.MaxLength = 15
            Me.columnWH_FAX.MaxLength = 15
            Me.columnCONTACT.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_WAREHOUSERow() As MST_WAREHOUSERow
            Return CType(Me.NewRow,MST_WAREHOUSERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_WAREHOUSERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_WAREHOUSERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_WAREHOUSERowChangedEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowChanged(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_WAREHOUSERowChangingEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowChanging(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_WAREHOUSERowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowDeleted(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_WAREHOUSERowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowDeleting(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSPOSPOSTDataset = New CSPOSPOSTDataset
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
            attribute2.FixedValue = "MST_WAREHOUSEDataTable"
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
    Partial Public Class TRN_POSTSLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPOSTSLNO As Global.System.Data.DataColumn
        
        Private columnTRAN_DATE As Global.System.Data.DataColumn
        
        Private columnFRWHNO As Global.System.Data.DataColumn
        
        Private columnTOWHNO As Global.System.Data.DataColumn
        
        Private columnFRDATE As Global.System.Data.DataColumn
        
        Private columnTODATE As Global.System.Data.DataColumn
        
        Private columnCASHACC As Global.System.Data.DataColumn
        
        Private columnSALESACC As Global.System.Data.DataColumn
        
        Private columnDISCACC As Global.System.Data.DataColumn
        
        Private columnTAXACC As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnTCASHAMT As Global.System.Data.DataColumn
        
        Private columnTSALESAMT As Global.System.Data.DataColumn
        
        Private columnTDISCAMT As Global.System.Data.DataColumn
        
        Private columnTTAXAMT As Global.System.Data.DataColumn
        
        Private columnTOTALSALES As Global.System.Data.DataColumn
        
        Private columnTOTALDISC As Global.System.Data.DataColumn
        
        Private columnTOTALTAX As Global.System.Data.DataColumn
        
        Private columnTOTALCASH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_POSTSL"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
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
        Public ReadOnly Property POSTSLNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTSLNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRWHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOWHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TODATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTODATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALESACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALESACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCASHAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCASHAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TSALESAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSALESAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TDISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TTAXAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTAXAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALSALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALSALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALDISCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALDISC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALCASHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALCASH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSTSLRow
            Get
                Return CType(Me.Rows(index),TRN_POSTSLRow)
            End Get
        End Property
        
        Public Event TRN_POSTSLRowChanging As TRN_POSTSLRowChangeEventHandler
        
        Public Event TRN_POSTSLRowChanged As TRN_POSTSLRowChangeEventHandler
        
        Public Event TRN_POSTSLRowDeleting As TRN_POSTSLRowChangeEventHandler
        
        Public Event TRN_POSTSLRowDeleted As TRN_POSTSLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSTSLRow(ByVal row As TRN_POSTSLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_POSTSLRow(ByVal POSTSLNO As Integer, ByVal TRAN_DATE As Date, ByVal parentMST_WAREHOUSERowByFK_TRN_POSTSL_MST_WAREHOUSE1 As MST_WAREHOUSERow, ByVal parentMST_WAREHOUSERowByFK_TRN_POSTSL_MST_WAREHOUSE2 As MST_WAREHOUSERow, ByVal FRDATE As Date, ByVal TODATE As Date, ByVal parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT1 As MST_ACCOUNTRow, ByVal parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT2 As MST_ACCOUNTRow, ByVal parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT3 As MST_ACCOUNTRow, ByVal parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT4 As MST_ACCOUNTRow, ByVal ACC_YEAR As Integer, ByVal ACC_PERIOD As Integer, ByVal TCASHAMT As Decimal, ByVal TSALESAMT As Decimal, ByVal TDISCAMT As Decimal, ByVal TTAXAMT As Decimal, ByVal TOTALSALES As Decimal, ByVal TOTALDISC As Decimal, ByVal TOTALTAX As Decimal, ByVal TOTALCASH As Decimal) As TRN_POSTSLRow
            Dim rowTRN_POSTSLRow As TRN_POSTSLRow = CType(Me.NewRow,TRN_POSTSLRow)
            Dim columnValuesArray() As Object = New Object() {POSTSLNO, TRAN_DATE, parentMST_WAREHOUSERowByFK_TRN_POSTSL_MST_WAREHOUSE1(0), parentMST_WAREHOUSERowByFK_TRN_POSTSL_MST_WAREHOUSE2(0), FRDATE, TODATE, parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT1(0), parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT2(0), parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT3(0), parentMST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT4(0), ACC_YEAR, ACC_PERIOD, TCASHAMT, TSALESAMT, TDISCAMT, TTAXAMT, TOTALSALES, TOTALDISC, TOTALTAX, TOTALCASH}
            rowTRN_POSTSLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_POSTSLRow)
            Return rowTRN_POSTSLRow
        End Function
        
    End Class
    
End Class
