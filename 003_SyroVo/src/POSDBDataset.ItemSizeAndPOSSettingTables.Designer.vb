Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
	
	Partial Public Class MST_ITMGRPDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As POSDBDataset = New POSDBDataset()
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
			attribute2.FixedValue = "MST_ITMGRPDataTable"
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
	Public Class MST_ITMSIZEDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnSIZE_CODE As Global.System.Data.DataColumn
		
		Private columnSIZE_NAME As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "MST_ITMSIZE"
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
		Public ReadOnly Property SIZE_CODEColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSIZE_CODE
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property SIZE_NAMEColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSIZE_NAME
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
		Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ITMSIZERow
			Get
				Return CType(Me.Rows(index),MST_ITMSIZERow)
			End Get
		End Property
		
		Public Event MST_ITMSIZERowChanging As MST_ITMSIZERowChangeEventHandler
		
		Public Event MST_ITMSIZERowChanged As MST_ITMSIZERowChangeEventHandler
		
		Public Event MST_ITMSIZERowDeleting As MST_ITMSIZERowChangeEventHandler
		
		Public Event MST_ITMSIZERowDeleted As MST_ITMSIZERowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddMST_ITMSIZERow(ByVal row As MST_ITMSIZERow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddMST_ITMSIZERow(ByVal SIZE_CODE As String, ByVal SIZE_NAME As String) As MST_ITMSIZERow
			Dim rowMST_ITMSIZERow As MST_ITMSIZERow = CType(Me.NewRow,MST_ITMSIZERow)
			Dim columnValuesArray() As Object = New Object() {SIZE_CODE, SIZE_NAME}
			rowMST_ITMSIZERow.ItemArray = columnValuesArray
			Me.Rows.Add(rowMST_ITMSIZERow)
			Return rowMST_ITMSIZERow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindBySIZE_CODE(ByVal SIZE_CODE As String) As MST_ITMSIZERow
			Return CType(Me.Rows.Find(New Object() {SIZE_CODE}),MST_ITMSIZERow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As MST_ITMSIZEDataTable = CType(MyBase.Clone,MST_ITMSIZEDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New MST_ITMSIZEDataTable()
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnSIZE_CODE = MyBase.Columns("SIZE_CODE")
			Me.columnSIZE_NAME = MyBase.Columns("SIZE_NAME")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnSIZE_CODE = New Global.System.Data.DataColumn("SIZE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnSIZE_CODE)
			Me.columnSIZE_NAME = New Global.System.Data.DataColumn("SIZE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnSIZE_NAME)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSIZE_CODE}, true))
			Me.columnSIZE_CODE.AllowDBNull = false
			Me.columnSIZE_CODE.Unique = true
			Me.columnSIZE_CODE.MaxLength = 10
			Me.columnSIZE_NAME.MaxLength = 20
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewMST_ITMSIZERow() As MST_ITMSIZERow
			Return CType(Me.NewRow,MST_ITMSIZERow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New MST_ITMSIZERow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(MST_ITMSIZERow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.MST_ITMSIZERowChangedEvent) Is Nothing) Then
				RaiseEvent MST_ITMSIZERowChanged(Me, New MST_ITMSIZERowChangeEvent(CType(e.Row,MST_ITMSIZERow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.MST_ITMSIZERowChangingEvent) Is Nothing) Then
				RaiseEvent MST_ITMSIZERowChanging(Me, New MST_ITMSIZERowChangeEvent(CType(e.Row,MST_ITMSIZERow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.MST_ITMSIZERowDeletedEvent) Is Nothing) Then
				RaiseEvent MST_ITMSIZERowDeleted(Me, New MST_ITMSIZERowChangeEvent(CType(e.Row,MST_ITMSIZERow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.MST_ITMSIZERowDeletingEvent) Is Nothing) Then
				RaiseEvent MST_ITMSIZERowDeleting(Me, New MST_ITMSIZERowChangeEvent(CType(e.Row,MST_ITMSIZERow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemoveMST_ITMSIZERow(ByVal row As MST_ITMSIZERow)
			Me.Rows.Remove(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As POSDBDataset = New POSDBDataset()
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
			attribute2.FixedValue = "MST_ITMSIZEDataTable"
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
	Public Class MST_POSSETDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnPOSSETNO As Global.System.Data.DataColumn
		
		Private columnPOSSET_NAME As Global.System.Data.DataColumn
		
		Private columnPOSSET_VALUE As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "MST_POSSET"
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
		Public ReadOnly Property POSSETNOColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnPOSSETNO
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property POSSET_NAMEColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnPOSSET_NAME
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property POSSET_VALUEColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnPOSSET_VALUE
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
		Public Default ReadOnly Property Item(ByVal index As Integer) As MST_POSSETRow
			Get
				Return CType(Me.Rows(index),MST_POSSETRow)
			End Get
		End Property
		
		Public Event MST_POSSETRowChanging As MST_POSSETRowChangeEventHandler
		
		Public Event MST_POSSETRowChanged As MST_POSSETRowChangeEventHandler
		
		Public Event MST_POSSETRowDeleting As MST_POSSETRowChangeEventHandler
		
		Public Event MST_POSSETRowDeleted As MST_POSSETRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddMST_POSSETRow(ByVal row As MST_POSSETRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddMST_POSSETRow(ByVal POSSETNO As Integer, ByVal POSSET_NAME As String, ByVal POSSET_VALUE As String) As MST_POSSETRow
			Dim rowMST_POSSETRow As MST_POSSETRow = CType(Me.NewRow,MST_POSSETRow)
			Dim columnValuesArray() As Object = New Object() {POSSETNO, POSSET_NAME, POSSET_VALUE}
			rowMST_POSSETRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowMST_POSSETRow)
			Return rowMST_POSSETRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindByPOSSETNO(ByVal POSSETNO As Integer) As MST_POSSETRow
			Return CType(Me.Rows.Find(New Object() {POSSETNO}),MST_POSSETRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As MST_POSSETDataTable = CType(MyBase.Clone,MST_POSSETDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New MST_POSSETDataTable()
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnPOSSETNO = MyBase.Columns("POSSETNO")
			Me.columnPOSSET_NAME = MyBase.Columns("POSSET_NAME")
			Me.columnPOSSET_VALUE = MyBase.Columns("POSSET_VALUE")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnPOSSETNO = New Global.System.Data.DataColumn("POSSETNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPOSSETNO)
			Me.columnPOSSET_NAME = New Global.System.Data.DataColumn("POSSET_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPOSSET_NAME)
			Me.columnPOSSET_VALUE = New Global.System.Data.DataColumn("POSSET_VALUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPOSSET_VALUE)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPOSSETNO}, true))
			Me.columnPOSSETNO.AllowDBNull = false
			Me.columnPOSSETNO.Unique = true
			Me.columnPOSSET_NAME.AllowDBNull = false
			Me.columnPOSSET_NAME.MaxLength = 50
			Me.columnPOSSET_VALUE.MaxLength = 50
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewMST_POSSETRow() As MST_POSSETRow
			Return CType(Me.NewRow,MST_POSSETRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New MST_POSSETRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(MST_POSSETRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.MST_POSSETRowChangedEvent) Is Nothing) Then
				RaiseEvent MST_POSSETRowChanged(Me, New MST_POSSETRowChangeEvent(CType(e.Row,MST_POSSETRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.MST_POSSETRowChangingEvent) Is Nothing) Then
				RaiseEvent MST_POSSETRowChanging(Me, New MST_POSSETRowChangeEvent(CType(e.Row,MST_POSSETRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.MST_POSSETRowDeletedEvent) Is Nothing) Then
				RaiseEvent MST_POSSETRowDeleted(Me, New MST_POSSETRowChangeEvent(CType(e.Row,MST_POSSETRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.MST_POSSETRowDeletingEvent) Is Nothing) Then
				RaiseEvent MST_POSSETRowDeleting(Me, New MST_POSSETRowChangeEvent(CType(e.Row,MST_POSSETRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemoveMST_POSSETRow(ByVal row As MST_POSSETRow)
			Me.Rows.Remove(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As POSDBDataset = New POSDBDataset()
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
			attribute2.FixedValue = "MST_POSSETDataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
			Return type
		End Function
	End Class
	
End Class
