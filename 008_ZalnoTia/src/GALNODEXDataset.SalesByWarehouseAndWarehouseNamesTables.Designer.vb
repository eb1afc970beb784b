Partial Public Class GALNODEXDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DailySalesByWarehousesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTRAN_DATE As Global.System.Data.DataColumn
        
        Private columnWH01VAL As Global.System.Data.DataColumn
        
        Private columnWH02VAL As Global.System.Data.DataColumn
        
        Private columnWH03VAL As Global.System.Data.DataColumn
        
        Private columnWH04VAL As Global.System.Data.DataColumn
        
        Private columnWH05VAL As Global.System.Data.DataColumn
        
        Private columnWH06VAL As Global.System.Data.DataColumn
        
        Private columnWH07VAL As Global.System.Data.DataColumn
        
        Private columnWH08VAL As Global.System.Data.DataColumn
        
        Private columnWH09VAL As Global.System.Data.DataColumn
        
        Private columnWH10VAL As Global.System.Data.DataColumn
        
        Private columnWH11VAL As Global.System.Data.DataColumn
        
        Private columnWH12VAL As Global.System.Data.DataColumn
        
        Private columnWH13VAL As Global.System.Data.DataColumn
        
        Private columnWH14VAL As Global.System.Data.DataColumn
        
        Private columnWH15VAL As Global.System.Data.DataColumn
        
        Private columnWH16VAL As Global.System.Data.DataColumn
        
        Private columnWH17VAL As Global.System.Data.DataColumn
        
        Private columnWH18VAL As Global.System.Data.DataColumn
        
        Private columnWH19VAL As Global.System.Data.DataColumn
        
        Private columnWH20VAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DailySalesByWarehouses"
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
        Public ReadOnly Property TRAN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH01VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH01VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH02VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH02VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH03VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH03VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH04VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH04VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH05VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH05VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH06VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH06VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH07VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH07VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH08VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH08VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH09VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH09VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH10VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH10VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH11VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH11VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH12VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH12VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH13VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH13VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH14VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH14VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH15VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH15VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH16VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH16VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH17VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH17VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH18VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH18VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH19VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH19VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH20VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH20VAL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DailySalesByWarehousesRow
            Get
                Return CType(Me.Rows(index),DailySalesByWarehousesRow)
            End Get
        End Property
        
        Public Event DailySalesByWarehousesRowChanging As DailySalesByWarehousesRowChangeEventHandler
        
        Public Event DailySalesByWarehousesRowChanged As DailySalesByWarehousesRowChangeEventHandler
        
        Public Event DailySalesByWarehousesRowDeleting As DailySalesByWarehousesRowChangeEventHandler
        
        Public Event DailySalesByWarehousesRowDeleted As DailySalesByWarehousesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDailySalesByWarehousesRow(ByVal row As DailySalesByWarehousesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDailySalesByWarehousesRow( _
                    ByVal TRAN_DATE As Date,  _
                    ByVal WH01VAL As Decimal,  _
                    ByVal WH02VAL As Decimal,  _
                    ByVal WH03VAL As Decimal,  _
                    ByVal WH04VAL As Decimal,  _
                    ByVal WH05VAL As Decimal,  _
                    ByVal WH06VAL As Decimal,  _
                    ByVal WH07VAL As Decimal,  _
                    ByVal WH08VAL As Decimal,  _
                    ByVal WH09VAL As Decimal,  _
                    ByVal WH10VAL As Decimal,  _
                    ByVal WH11VAL As Decimal,  _
                    ByVal WH12VAL As Decimal,  _
                    ByVal WH13VAL As Decimal,  _
                    ByVal WH14VAL As Decimal,  _
                    ByVal WH15VAL As Decimal,  _
                    ByVal WH16VAL As Decimal,  _
                    ByVal WH17VAL As Decimal,  _
                    ByVal WH18VAL As Decimal,  _
                    ByVal WH19VAL As Decimal,  _
                    ByVal WH20VAL As Decimal) As DailySalesByWarehousesRow
            Dim rowDailySalesByWarehousesRow As DailySalesByWarehousesRow = CType(Me.NewRow,DailySalesByWarehousesRow)
            rowDailySalesByWarehousesRow.ItemArray = New Object() {TRAN_DATE, WH01VAL, WH02VAL, WH03VAL, WH04VAL, WH05VAL, WH06VAL, WH07VAL, WH08VAL, WH09VAL, WH10VAL, WH11VAL, WH12VAL, WH13VAL, WH14VAL, WH15VAL, WH16VAL, WH17VAL, WH18VAL, WH19VAL, WH20VAL}
            Me.Rows.Add(rowDailySalesByWarehousesRow)
            Return rowDailySalesByWarehousesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DailySalesByWarehousesDataTable = CType(MyBase.Clone,DailySalesByWarehousesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DailySalesByWarehousesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")
            Me.columnWH01VAL = MyBase.Columns("WH01VAL")
            Me.columnWH02VAL = MyBase.Columns("WH02VAL")
            Me.columnWH03VAL = MyBase.Columns("WH03VAL")
            Me.columnWH04VAL = MyBase.Columns("WH04VAL")
            Me.columnWH05VAL = MyBase.Columns("WH05VAL")
            Me.columnWH06VAL = MyBase.Columns("WH06VAL")
            Me.columnWH07VAL = MyBase.Columns("WH07VAL")
            Me.columnWH08VAL = MyBase.Columns("WH08VAL")
            Me.columnWH09VAL = MyBase.Columns("WH09VAL")
            Me.columnWH10VAL = MyBase.Columns("WH10VAL")
            Me.columnWH11VAL = MyBase.Columns("WH11VAL")
            Me.columnWH12VAL = MyBase.Columns("WH12VAL")
            Me.columnWH13VAL = MyBase.Columns("WH13VAL")
            Me.columnWH14VAL = MyBase.Columns("WH14VAL")
            Me.columnWH15VAL = MyBase.Columns("WH15VAL")
            Me.columnWH16VAL = MyBase.Columns("WH16VAL")
            Me.columnWH17VAL = MyBase.Columns("WH17VAL")
            Me.columnWH18VAL = MyBase.Columns("WH18VAL")
            Me.columnWH19VAL = MyBase.Columns("WH19VAL")
            Me.columnWH20VAL = MyBase.Columns("WH20VAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnWH01VAL = New Global.System.Data.DataColumn("WH01VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH01VAL)
            Me.columnWH02VAL = New Global.System.Data.DataColumn("WH02VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH02VAL)
            Me.columnWH03VAL = New Global.System.Data.DataColumn("WH03VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH03VAL)
            Me.columnWH04VAL = New Global.System.Data.DataColumn("WH04VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH04VAL)
            Me.columnWH05VAL = New Global.System.Data.DataColumn("WH05VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH05VAL)
            Me.columnWH06VAL = New Global.System.Data.DataColumn("WH06VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH06VAL)
            Me.columnWH07VAL = New Global.System.Data.DataColumn("WH07VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH07VAL)
            Me.columnWH08VAL = New Global.System.Data.DataColumn("WH08VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH08VAL)
            Me.columnWH09VAL = New Global.System.Data.DataColumn("WH09VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH09VAL)
            Me.columnWH10VAL = New Global.System.Data.DataColumn("WH10VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH10VAL)
            Me.columnWH11VAL = New Global.System.Data.DataColumn("WH11VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH11VAL)
            Me.columnWH12VAL = New Global.System.Data.DataColumn("WH12VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH12VAL)
            Me.columnWH13VAL = New Global.System.Data.DataColumn("WH13VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH13VAL)
            Me.columnWH14VAL = New Global.System.Data.DataColumn("WH14VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH14VAL)
            Me.columnWH15VAL = New Global.System.Data.DataColumn("WH15VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH15VAL)
            Me.columnWH16VAL = New Global.System.Data.DataColumn("WH16VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH16VAL)
            Me.columnWH17VAL = New Global.System.Data.DataColumn("WH17VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH17VAL)
            Me.columnWH18VAL = New Global.System.Data.DataColumn("WH18VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH18VAL)
            Me.columnWH19VAL = New Global.System.Data.DataColumn("WH19VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH19VAL)
            Me.columnWH20VAL = New Global.System.Data.DataColumn("WH20VAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH20VAL)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDailySalesByWarehousesRow() As DailySalesByWarehousesRow
            Return CType(Me.NewRow,DailySalesByWarehousesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DailySalesByWarehousesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DailySalesByWarehousesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DailySalesByWarehousesRowChanged(Me, New DailySalesByWarehousesRowChangeEvent(CType(e.Row,DailySalesByWarehousesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DailySalesByWarehousesRowChanging(Me, New DailySalesByWarehousesRowChangeEvent(CType(e.Row,DailySalesByWarehousesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DailySalesByWarehousesRowDeleted(Me, New DailySalesByWarehousesRowChangeEvent(CType(e.Row,DailySalesByWarehousesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DailySalesByWarehousesRowDeleting(Me, New DailySalesByWarehousesRowChangeEvent(CType(e.Row,DailySalesByWarehousesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDailySalesByWarehousesRow(ByVal row As DailySalesByWarehousesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As GALNODEXDataset = New GALNODEXDataset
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
            attribute2.FixedValue = "DailySalesByWarehousesDataTable"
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
    Partial Public Class WHNAMESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnWH_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WHNAMES"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WHNAMESRow
            Get
                Return CType(Me.Rows(index),WHNAMESRow)
            End Get
        End Property
        
        Public Event WHNAMESRowChanging As WHNAMESRowChangeEventHandler
        
        Public Event WHNAMESRowChanged As WHNAMESRowChangeEventHandler
        
        Public Event WHNAMESRowDeleting As WHNAMESRowChangeEventHandler
        
        Public Event WHNAMESRowDeleted As WHNAMESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWHNAMESRow(ByVal row As WHNAMESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWHNAMESRow(ByVal WHNO As Integer, ByVal WH_NAME As String) As WHNAMESRow
            Dim rowWHNAMESRow As WHNAMESRow = CType(Me.NewRow,WHNAMESRow)
            rowWHNAMESRow.ItemArray = New Object() {WHNO, WH_NAME}
            Me.Rows.Add(rowWHNAMESRow)
            Return rowWHNAMESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WHNAMESDataTable = CType(MyBase.Clone,WHNAMESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WHNAMESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnWH_NAME = MyBase.Columns("WH_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnWH_NAME = New Global.System.Data.DataColumn("WH_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_NAME)
            Me.columnWHNO.AllowDBNull = false
            Me.columnWH_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWHNAMESRow() As WHNAMESRow
            Return CType(Me.NewRow,WHNAMESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WHNAMESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WHNAMESRow)
        End Function
        
    End Class
    
End Class
