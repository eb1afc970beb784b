' Holds company records for CSARChequeDataset in a typed table of sixteen columns. COMPNO is an
' auto-incrementing primary key, and CURR_CODE is filled from a currency row. The public
' constructor builds the schema through InitClass between BeginInit and EndInit. The copy,
' deserialization and Clone paths instead depend on InitVars, which binds the cached column fields
' by name to columns that already exist. Rows are added, found by COMPNO and removed through thin
' wrappers over the Rows collection, and each base row event is raised again as a typed event
' carrying an MST_COMPANYRow.
Imports System

Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are cached so the typed accessors avoid name lookups. InitClass sets
        ''' them for a new table and InitVars sets them otherwise. They stay Nothing if neither has
        ''' run.
        ''' </summary>
        Private columnCOMPNO As Global.System.Data.DataColumn
        
        Private columnCOMP_NAME As Global.System.Data.DataColumn
        
        Private columnREG_CODE As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_COMPANY"
            ' BeginInit and EndInit bracket InitClass so the columns and constraints are added as
            ' one initialization. TableName is set first so the schema carries the MST_COMPANY
            ' name.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and sizing settings from an existing table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning dataset's, so matching values
        ''' keep following the dataset. table.DataSet must not be Nothing, or these comparisons
        ''' throw. No columns are created here and InitVars is not called, so the column properties
        ''' return Nothing until InitVars runs against a table holding the named columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the cached fields to those restored columns by name, which
            ' InitClass would not do because it creates new columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COMPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COMP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property REG_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PHONENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FAXNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAXNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_APColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_AP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_APDISCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_APDISC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_ARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_AR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_ARDISCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_ARDISC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_SALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_SALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_COMPANYRow
            Get
                Return CType(Me.Rows(index),MST_COMPANYRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are the typed counterparts of the base row events. The OnRow overrides below raise
        ''' them only when at least one handler is attached.
        ''' </summary>
        Public Event MST_COMPANYRowChanging As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowChanged As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleting As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleted As MST_COMPANYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_COMPANYRow(ByVal COMP_NAME As String, ByVal REG_CODE As String, ByVal ACC_YEAR As Short, ByVal parentMST_CURRENCYRowByFK_MST_COMPANY_MST_CURRENCY As MST_CURRENCYRow, ByVal ADDR1 As String, ByVal ADDR2 As String, ByVal ADDR3 As String, ByVal ADDR4 As String, ByVal PHONENO As String, ByVal FAXNO As String, ByVal ACC_AP As String, ByVal ACC_APDISC As String, ByVal ACC_AR As String, ByVal ACC_ARDISC As String, ByVal ACC_SALES As String) As MST_COMPANYRow
            Dim rowMST_COMPANYRow As MST_COMPANYRow = CType(Me.NewRow,MST_COMPANYRow)
            rowMST_COMPANYRow.ItemArray = New Object() {Nothing, COMP_NAME, REG_CODE, ACC_YEAR, parentMST_CURRENCYRowByFK_MST_COMPANY_MST_CURRENCY(0), ADDR1, ADDR2, ADDR3, ADDR4, PHONENO, FAXNO, ACC_AP, ACC_APDISC, ACC_AR, ACC_ARDISC, ACC_SALES}
            Me.Rows.Add(rowMST_COMPANYRow)
            Return rowMST_COMPANYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByCOMPNO(ByVal COMPNO As Integer) As MST_COMPANYRow
            Return CType(Me.Rows.Find(New Object() {COMPNO}),MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_COMPANYDataTable = CType(MyBase.Clone,MST_COMPANYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_COMPANYDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCOMPNO = MyBase.Columns("COMPNO")
            Me.columnCOMP_NAME = MyBase.Columns("COMP_NAME")
            Me.columnREG_CODE = MyBase.Columns("REG_CODE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCOMPNO = New Global.System.Data.DataColumn("COMPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPNO)
            Me.columnCOMP_NAME = New Global.System.Data.DataColumn("COMP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMP_NAME)
            Me.columnREG_CODE = New Global.System.Data.DataColumn("REG_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_CODE)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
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
            ' The final True makes this constraint the primary key. FindByCOMPNO needs that key,
            ' and the constraint rejects a duplicate COMPNO with a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMPNO}, true))
            ' The table numbers COMPNO and the column is read-only, so callers never assign it.
            ' AllowDBNull False still refuses a row whose key is null.
            Me.columnCOMPNO.AutoIncrement = true
            Me.columnCOMPNO.AllowDBNull = false
            Me.columnCOMPNO.ReadOnly = true
            Me.columnCOMPNO.Unique = true
            ' COMP_NAME, ACC_YEAR and CURR_CODE must hold a value, and adding a row with any of
            ' them null throws. The remaining text columns may be null but are limited by
            ' MaxLength.
            Me.columnCOMP_NAME.AllowDBNull = false
            Me.columnCOMP_NAME.MaxLength = 50
            Me.columnREG_CODE.MaxLength = 15
            ' ACC_YEAR is a Short, so only whole numbers from -32768 to 32767 fit.
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            ' Phone and fax numbers are limited to 15 characters, so a 16-character value is
            ' rejected when it is assigned.
            Me.columnPHONENO.MaxLength = 15
            Me.columnFAXNO.MaxLength = 15
            ' Each of the five account code columns holds at most 10 characters, the same limit as
            ' CURR_CODE.
            Me.columnACC_AP.MaxLength = 10
            Me.columnACC_APDISC.MaxLength = 10
            Me.columnACC_AR.MaxLength = 10
            Me.columnACC_ARDISC.MaxLength = 10
            Me.columnACC_SALES.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_COMPANYRow() As MST_COMPANYRow
            Return CType(Me.NewRow,MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_COMPANYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_COMPANYRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowChanged(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_COMPANYRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowChanging(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_COMPANYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowDeleted(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_COMPANYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowDeleting(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
