Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOMPNO As Global.System.Data.DataColumn
        
        Private columnCOMP_NAME As Global.System.Data.DataColumn
        
        Private columnREG_CODE As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnSTART_MONTH As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnADDR1 As Global.System.Data.DataColumn
        
        Private columnADDR2 As Global.System.Data.DataColumn
        
        Private columnADDR3 As Global.System.Data.DataColumn
        
        Private columnADDR4 As Global.System.Data.DataColumn
        
        Private columnPHONENO As Global.System.Data.DataColumn
        
        Private columnFAXNO As Global.System.Data.DataColumn
        
        Private columnACC_AP As Global.System.Data.DataColumn
        
        Private columnACC_APDISC As Global.System.Data.DataColumn
        
        Private columnACC_AR As Global.System.Data.DataColumn
        
        Private columnACC_ARDISC As Global.System.Data.DataColumn
        
        Private columnACC_SALES As Global.System.Data.DataColumn
        
        Public Event MST_COMPANYRowChanged As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleting As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleted As MST_COMPANYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_COMPANYRow(ByVal COMP_NAME As String, ByVal REG_CODE As String, ByVal ACC_YEAR As Short, ByVal START_MONTH As Short, ByVal CURR_CODE As String, ByVal ADDR1 As String, ByVal ADDR2 As String, ByVal ADDR3 As String, ByVal ADDR4 As String, ByVal PHONENO As String, ByVal FAXNO As String, ByVal ACC_AP As String, ByVal ACC_APDISC As String, ByVal ACC_AR As String, ByVal ACC_ARDISC As String, ByVal ACC_SALES As String) As MST_COMPANYRow
            Dim rowMST_COMPANYRow As MST_COMPANYRow = CType(Me.NewRow,MST_COMPANYRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, COMP_NAME, REG_CODE, ACC_YEAR, START_MONTH, CURR_CODE, ADDR1, ADDR2, ADDR3, ADDR4, PHONENO, FAXNO, ACC_AP, ACC_APDISC, ACC_AR, ACC_ARDISC, ACC_SALES}
            rowMST_COMPANYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_COMPANYRow)
            Return rowMST_COMPANYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCOMPNO(ByVal COMPNO As Integer) As MST_COMPANYRow
            Return CType(Me.Rows.Find(New Object() {COMPNO}),MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_COMPANYDataTable = CType(MyBase.Clone,MST_COMPANYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_COMPANYDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOMPNO = MyBase.Columns("COMPNO")
            Me.columnCOMP_NAME = MyBase.Columns("COMP_NAME")
            Me.columnREG_CODE = MyBase.Columns("REG_CODE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnSTART_MONTH = MyBase.Columns("START_MONTH")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnADDR1 = MyBase.Columns("ADDR1")
            Me.columnADDR2 = MyBase.Columns("ADDR2")
            Me.columnADDR3 = MyBase.Columns("ADDR3")
            Me.columnADDR4 = MyBase.Columns("ADDR4")
            Me.columnPHONENO = MyBase.Columns("PHONENO")
            Me.columnFAXNO = MyBase.Columns("FAXNO")
            Me.columnACC_AP = MyBase.Columns("ACC_AP")
            Me.columnACC_APDISC = MyBase.Columns("ACC_APDISC")
            Me.columnACC_AR = MyBase.Columns("ACC_AR")
            Me.columnACC_ARDISC = MyBase.Columns("ACC_ARDISC")
            Me.columnACC_SALES = MyBase.Columns("ACC_SALES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOMPNO = New Global.System.Data.DataColumn("COMPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPNO)
            Me.columnCOMP_NAME = New Global.System.Data.DataColumn("COMP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMP_NAME)
            Me.columnREG_CODE = New Global.System.Data.DataColumn("REG_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_CODE)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnSTART_MONTH = New Global.System.Data.DataColumn("START_MONTH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTART_MONTH)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnADDR1 = New Global.System.Data.DataColumn("ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR1)
            Me.columnADDR2 = New Global.System.Data.DataColumn("ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR2)
            Me.columnADDR3 = New Global.System.Data.DataColumn("ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR3)
            Me.columnADDR4 = New Global.System.Data.DataColumn("ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR4)
            Me.columnPHONENO = New Global.System.Data.DataColumn("PHONENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONENO)
            Me.columnFAXNO = New Global.System.Data.DataColumn("FAXNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAXNO)
            Me.columnACC_AP = New Global.System.Data.DataColumn("ACC_AP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AP)
            Me.columnACC_APDISC = New Global.System.Data.DataColumn("ACC_APDISC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_APDISC)
            Me.columnACC_AR = New Global.System.Data.DataColumn("ACC_AR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AR)
            Me.columnACC_ARDISC = New Global.System.Data.DataColumn("ACC_ARDISC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_ARDISC)
            Me.columnACC_SALES = New Global.System.Data.DataColumn("ACC_SALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_SALES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMPNO}, true))
            Me.columnCOMPNO.AutoIncrement = true
            Me.columnCOMPNO.AllowDBNull = false
            Me.columnCOMPNO.ReadOnly = true
            Me.columnCOMPNO.Unique = true
            Me.columnCOMP_NAME.AllowDBNull = false
            Me.columnCOMP_NAME.MaxLength = 50
            Me.columnREG_CODE.MaxLength = 15
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnSTART_MONTH.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            Me.columnPHONENO.MaxLength = 15
            Me.columnFAXNO.MaxLength = 15
            Me.columnACC_AP.MaxLength = 10
            Me.columnACC_APDISC.MaxLength = 10
            Me.columnACC_AR.MaxLength = 10
            Me.columnACC_ARDISC.MaxLength = 10
            Me.columnACC_SALES.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_COMPANYRow() As MST_COMPANYRow
            Return CType(Me.NewRow,MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_COMPANYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MST_COMPANYRowChanged(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MST_COMPANYRowChanging(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MST_COMPANYRowDeleted(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MST_COMPANYRowDeleting(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_COMPANYRow(ByVal row As MST_COMPANYRow)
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
            attribute2.FixedValue = "MST_COMPANYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TRN_OPERATIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOP_CODE As Global.System.Data.DataColumn
        
        Private columnTABLENAME As Global.System.Data.DataColumn
        
        Private columnTABLEKEY As Global.System.Data.DataColumn
        
        Private columnOPERATION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_OPERATION"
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
        Public ReadOnly Property OP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TABLENAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTABLENAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TABLEKEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTABLEKEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPERATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERATION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_OPERATIONRow
            Get
                Return CType(Me.Rows(index),TRN_OPERATIONRow)
            End Get
        End Property
        
        Public Event TRN_OPERATIONRowChanging As TRN_OPERATIONRowChangeEventHandler
        
        Public Event TRN_OPERATIONRowChanged As TRN_OPERATIONRowChangeEventHandler
        
        Public Event TRN_OPERATIONRowDeleting As TRN_OPERATIONRowChangeEventHandler
        
        Public Event TRN_OPERATIONRowDeleted As TRN_OPERATIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_OPERATIONRow(ByVal row As TRN_OPERATIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_OPERATIONRow(ByVal OP_CODE As System.Guid, ByVal TABLENAME As String, ByVal TABLEKEY As System.Guid, ByVal OPERATION As Short) As TRN_OPERATIONRow
            Dim rowTRN_OPERATIONRow As TRN_OPERATIONRow = CType(Me.NewRow,TRN_OPERATIONRow)
            Dim columnValuesArray() As Object = New Object() {OP_CODE, TABLENAME, TABLEKEY, OPERATION}
            rowTRN_OPERATIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_OPERATIONRow)
            Return rowTRN_OPERATIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOP_CODE(ByVal OP_CODE As System.Guid) As TRN_OPERATIONRow
            Return CType(Me.Rows.Find(New Object() {OP_CODE}),TRN_OPERATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_OPERATIONDataTable = CType(MyBase.Clone,TRN_OPERATIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_OPERATIONDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOP_CODE = MyBase.Columns("OP_CODE")
            Me.columnTABLENAME = MyBase.Columns("TABLENAME")
            Me.columnTABLEKEY = MyBase.Columns("TABLEKEY")
            Me.columnOPERATION = MyBase.Columns("OPERATION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOP_CODE = New Global.System.Data.DataColumn("OP_CODE", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_CODE)
            Me.columnTABLENAME = New Global.System.Data.DataColumn("TABLENAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTABLENAME)
            Me.columnTABLEKEY = New Global.System.Data.DataColumn("TABLEKEY", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTABLEKEY)
            Me.columnOPERATION = New Global.System.Data.DataColumn("OPERATION", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERATION)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOP_CODE}, true))
            Me.columnOP_CODE.AllowDBNull = false
            Me.columnOP_CODE.Unique = true
            Me.columnTABLENAME.AllowDBNull = false
            Me.columnTABLENAME.MaxLength = 20
            Me.columnTABLEKEY.AllowDBNull = false
            Me.columnOPERATION.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_OPERATIONRow() As TRN_OPERATIONRow
            Return CType(Me.NewRow,TRN_OPERATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_OPERATIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_OPERATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TRN_OPERATIONRowChanged(Me, New TRN_OPERATIONRowChangeEvent(CType(e.Row,TRN_OPERATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TRN_OPERATIONRowChanging(Me, New TRN_OPERATIONRowChangeEvent(CType(e.Row,TRN_OPERATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TRN_OPERATIONRowDeleted(Me, New TRN_OPERATIONRowChangeEvent(CType(e.Row,TRN_OPERATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TRN_OPERATIONRowDeleting(Me, New TRN_OPERATIONRowChangeEvent(CType(e.Row,TRN_OPERATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_OPERATIONRow(ByVal row As TRN_OPERATIONRow)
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
            attribute2.FixedValue = "TRN_OPERATIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ITEM_TYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ITEM_TYPE As MST_ITEM_TYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITEM_TYPE = CType(Me.Table,MST_ITEM_TYPEDataTable)
        End Sub
        
    End Class
    
End Class
