' Defines two typed tables inside a DataSet: a customer master table and an AR cheque table. For
' the customer table, InitClass builds the columns in a fixed order with keys, null rules and
' length limits, and InitVars re-reads those columns by name after cloning. AddMST_CUSTOMERRow
' packs values in that same column order, and FindByCUSTOMER_CODE relies on the primary key that
' InitClass declares. Row-event overrides pass each base notification on as a typed event carrying
' the typed row. The cheque table exposes its column fields through read-only properties, typed
' row access and four typed events, and is built through its constructors.
Option Strict Off
Option Explicit On

Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_CUSTOMERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a row in one call. NewRow produces a detached typed row, ItemArray fills every
        ''' column from one positional array, and Rows.Add attaches it. The currency argument is a
        ''' parent row, not a code: its first column value becomes this row's CURR_CODE. Adding
        ''' enforces the table rules, so a duplicate CUSTOMER_CODE, a Nothing CUSTOMER_NAME or an
        ''' over-length string makes the add fail, and no row is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AddMST_CUSTOMERRow( _
                    ByVal CUSTOMER_CODE As String,  _
                    ByVal CUSTOMER_NAME As String,  _
                    ByVal REG_CODE As String,  _
                    ByVal ADDR1 As String,  _
                    ByVal ADDR2 As String,  _
                    ByVal ADDR3 As String,  _
                    ByVal ADDR4 As String,  _
                    ByVal PHONE As String,  _
                    ByVal FAX As String,  _
                    ByVal WEBPAGE As String,  _
                    ByVal EMAIL As String,  _
                    ByVal CONTACT1 As String,  _
                    ByVal C1PHONE As String,  _
                    ByVal C1FAX As String,  _
                    ByVal CONTACT2 As String,  _
                    ByVal C2PHONE As String,  _
                    ByVal C2FAX As String,  _
                    ByVal DISCDAY As Integer,  _
                    ByVal DISCPTG As Decimal,  _
                    ByVal DUEDAY As Integer,  _
                    ByVal parentMST_CURRENCYRowByFK_MST_CUSTOMER_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal IS_COD As Boolean,  _
                    ByVal CREDIT_LIMIT As Decimal,  _
                    ByVal TAX_CODE1 As String,  _
                    ByVal TAX_CODE2 As String,  _
                    ByVal SALES_CODE As String,  _
                    ByVal CUSTTYPE_CODE As String,  _
                    ByVal TAXEXAMPNO1 As String,  _
                    ByVal TAXEXAMPNO2 As String,  _
                    ByVal SHIPNAME As String,  _
                    ByVal SHIPADDR1 As String,  _
                    ByVal SHIPADDR2 As String,  _
                    ByVal SHIPADDR3 As String,  _
                    ByVal SHIPADDR4 As String,  _
                    ByVal IS_SUSPEND As Boolean,  _
                    ByVal IS_PRINTSTM As Boolean,  _
                    ByVal NOTES As String) As MST_CUSTOMERRow
            ' NewRow gives an MST_CUSTOMERRow because NewRowFromBuilder is overridden below. The
            ' row stays detached, with no RowState in the table, until Rows.Add.
            Dim rowMST_CUSTOMERRow As MST_CUSTOMERRow = CType(Me.NewRow,MST_CUSTOMERRow)
            ' Positions must match the column order created in InitClass, 37 values for 37
            ' columns. For example, the parent currency's item 0 sits at index 20, the 21st slot,
            ' which is CURR_CODE, the 21st column added. If a column is inserted in InitClass
            ' without changing this array, every later value shifts into the wrong column.
            Dim columnValuesArray() As Object = New Object() {CUSTOMER_CODE, CUSTOMER_NAME, REG_CODE, ADDR1, ADDR2, ADDR3, ADDR4, PHONE, FAX, WEBPAGE, EMAIL, CONTACT1, C1PHONE, C1FAX, CONTACT2, C2PHONE, C2FAX, DISCDAY, DISCPTG, DUEDAY, parentMST_CURRENCYRowByFK_MST_CUSTOMER_MST_CURRENCY(0), IS_COD, CREDIT_LIMIT, TAX_CODE1, TAX_CODE2, SALES_CODE, CUSTTYPE_CODE, TAXEXAMPNO1, TAXEXAMPNO2, SHIPNAME, SHIPADDR1, SHIPADDR2, SHIPADDR3, SHIPADDR4, IS_SUSPEND, IS_PRINTSTM, NOTES}
            ' ItemArray converts each value to its column's DataType, so a value that cannot be
            ' converted throws here, before the row reaches the table.
            rowMST_CUSTOMERRow.ItemArray = columnValuesArray
            ' Adding validates the primary key, null and MaxLength rules and raises the Changing
            ' and Changed row events with DataRowAction.Add. On failure the row stays detached.
            Me.Rows.Add(rowMST_CUSTOMERRow)
            Return rowMST_CUSTOMERRow
        End Function
        
        ''' <summary>
        ''' Rows.Find looks up the primary key that the constraint in InitClass sets to
        ''' CUSTOMER_CODE. It returns Nothing when no row matches, and string comparison follows the
        ''' table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCUSTOMER_CODE(ByVal CUSTOMER_CODE As String) As MST_CUSTOMERRow
            Return CType(Me.Rows.Find(New Object() {CUSTOMER_CODE}),MST_CUSTOMERRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying DataRowCollection, so For Each yields rows typed as Object.
        ''' Casting them to MST_CUSTOMERRow works because every row here comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into a new instance obtained through
        ''' CreateInstance. That copy's column fields are empty, so InitVars must rebind them before
        ''' the typed column accessors on the clone are used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_CUSTOMERDataTable = CType(MyBase.Clone,MST_CUSTOMERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh table, for example in Clone or Copy, so
        ''' the copy is this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_CUSTOMERDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name to a column that already exists, for tables whose
        ''' columns were created elsewhere, such as a clone. The names must match those used in
        ''' InitClass exactly: a name lookup that finds nothing returns Nothing, and typed access
        ''' through that field then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnREG_CODE = MyBase.Columns("REG_CODE")
            Me.columnADDR1 = MyBase.Columns("ADDR1")
            Me.columnADDR2 = MyBase.Columns("ADDR2")
            Me.columnADDR3 = MyBase.Columns("ADDR3")
            Me.columnADDR4 = MyBase.Columns("ADDR4")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnWEBPAGE = MyBase.Columns("WEBPAGE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnCONTACT1 = MyBase.Columns("CONTACT1")
            Me.columnC1PHONE = MyBase.Columns("C1PHONE")
            Me.columnC1FAX = MyBase.Columns("C1FAX")
            Me.columnCONTACT2 = MyBase.Columns("CONTACT2")
            Me.columnC2PHONE = MyBase.Columns("C2PHONE")
            Me.columnC2FAX = MyBase.Columns("C2FAX")
            Me.columnDISCDAY = MyBase.Columns("DISCDAY")
            Me.columnDISCPTG = MyBase.Columns("DISCPTG")
            Me.columnDUEDAY = MyBase.Columns("DUEDAY")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnIS_COD = MyBase.Columns("IS_COD")
            Me.columnCREDIT_LIMIT = MyBase.Columns("CREDIT_LIMIT")
            Me.columnTAX_CODE1 = MyBase.Columns("TAX_CODE1")
            Me.columnTAX_CODE2 = MyBase.Columns("TAX_CODE2")
            Me.columnSALES_CODE = MyBase.Columns("SALES_CODE")
            Me.columnCUSTTYPE_CODE = MyBase.Columns("CUSTTYPE_CODE")
            Me.columnTAXEXAMPNO1 = MyBase.Columns("TAXEXAMPNO1")
            Me.columnTAXEXAMPNO2 = MyBase.Columns("TAXEXAMPNO2")
            Me.columnSHIPNAME = MyBase.Columns("SHIPNAME")
            Me.columnSHIPADDR1 = MyBase.Columns("SHIPADDR1")
            Me.columnSHIPADDR2 = MyBase.Columns("SHIPADDR2")
            Me.columnSHIPADDR3 = MyBase.Columns("SHIPADDR3")
            Me.columnSHIPADDR4 = MyBase.Columns("SHIPADDR4")
            Me.columnIS_SUSPEND = MyBase.Columns("IS_SUSPEND")
            Me.columnIS_PRINTSTM = MyBase.Columns("IS_PRINTSTM")
            Me.columnNOTES = MyBase.Columns("NOTES")
        End Sub
        
        ''' <summary>
        ''' Creates every column in its fixed order and then applies the constraints. This order
        ''' defines the ItemArray positions that AddMST_CUSTOMERRow depends on, so columns must be
        ''' reordered in both places together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnREG_CODE = New Global.System.Data.DataColumn("REG_CODE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_CODE)
            Me.columnADDR1 = New Global.System.Data.DataColumn("ADDR1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR1)
            Me.columnADDR2 = New Global.System.Data.DataColumn("ADDR2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR2)
            Me.columnADDR3 = New Global.System.Data.DataColumn("ADDR3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR3)
            Me.columnADDR4 = New Global.System.Data.DataColumn("ADDR4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR4)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnWEBPAGE = New Global.System.Data.DataColumn("WEBPAGE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEBPAGE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnCONTACT1 = New Global.System.Data.DataColumn("CONTACT1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT1)
            Me.columnC1PHONE = New Global.System.Data.DataColumn("C1PHONE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1PHONE)
            Me.columnC1FAX = New Global.System.Data.DataColumn("C1FAX", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1FAX)
            Me.columnCONTACT2 = New Global.System.Data.DataColumn("CONTACT2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT2)
            Me.columnC2PHONE = New Global.System.Data.DataColumn("C2PHONE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2PHONE)
            Me.columnC2FAX = New Global.System.Data.DataColumn("C2FAX", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2FAX)
            Me.columnDISCDAY = New Global.System.Data.DataColumn("DISCDAY", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCDAY)
            Me.columnDISCPTG = New Global.System.Data.DataColumn("DISCPTG", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCPTG)
            Me.columnDUEDAY = New Global.System.Data.DataColumn("DUEDAY", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDAY)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnIS_COD = New Global.System.Data.DataColumn("IS_COD", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_COD)
            Me.columnCREDIT_LIMIT = New Global.System.Data.DataColumn("CREDIT_LIMIT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_LIMIT)
            Me.columnTAX_CODE1 = New Global.System.Data.DataColumn("TAX_CODE1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE1)
            Me.columnTAX_CODE2 = New Global.System.Data.DataColumn("TAX_CODE2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE2)
            Me.columnSALES_CODE = New Global.System.Data.DataColumn("SALES_CODE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_CODE)
            Me.columnCUSTTYPE_CODE = New Global.System.Data.DataColumn("CUSTTYPE_CODE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTTYPE_CODE)
            Me.columnTAXEXAMPNO1 = New Global.System.Data.DataColumn("TAXEXAMPNO1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXEXAMPNO1)
            Me.columnTAXEXAMPNO2 = New Global.System.Data.DataColumn("TAXEXAMPNO2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXEXAMPNO2)
            Me.columnSHIPNAME = New Global.System.Data.DataColumn("SHIPNAME", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPNAME)
            Me.columnSHIPADDR1 = New Global.System.Data.DataColumn("SHIPADDR1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR1)
            Me.columnSHIPADDR2 = New Global.System.Data.DataColumn("SHIPADDR2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR2)
            Me.columnSHIPADDR3 = New Global.System.Data.DataColumn("SHIPADDR3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR3)
            Me.columnSHIPADDR4 = New Global.System.Data.DataColumn("SHIPADDR4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR4)
            Me.columnIS_SUSPEND = New Global.System.Data.DataColumn("IS_SUSPEND", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_SUSPEND)
            Me.columnIS_PRINTSTM = New Global.System.Data.DataColumn("IS_PRINTSTM", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_PRINTSTM)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            ' Passing True marks this unique constraint as the primary key, which makes
            ' CUSTOMER_CODE the table's PrimaryKey. This is what lets FindByCUSTOMER_CODE call
            ' Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUSTOMER_CODE}, true))
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.Unique = true
            ' MaxLength applies only to string columns. Assigning a longer value, for example 11
            ' characters to CUSTOMER_CODE, is rejected when it is set, not truncated.
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnCUSTOMER_NAME.AllowDBNull = false
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnREG_CODE.MaxLength = 15
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            Me.columnPHONE.MaxLength = 15
            Me.columnFAX.MaxLength = 15
            Me.columnWEBPAGE.MaxLength = 50
            Me.columnEMAIL.MaxLength = 50
            Me.columnCONTACT1.MaxLength = 50
            Me.columnC1PHONE.MaxLength = 15
            Me.columnC1FAX.MaxLength = 15
            Me.columnCONTACT2.MaxLength = 50
            Me.columnC2PHONE.MaxLength = 15
            Me.columnC2FAX.MaxLength = 15
            ' These non-string columns refuse DBNull and get no default value here. A row from
            ' NewMST_CUSTOMERRow must have DISCDAY, DISCPTG, DUEDAY, CURR_CODE, IS_COD,
            ' CREDIT_LIMIT, IS_SUSPEND and IS_PRINTSTM set before it is added, or the add fails.
            Me.columnDISCDAY.AllowDBNull = false
            Me.columnDISCPTG.AllowDBNull = false
            Me.columnDUEDAY.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnIS_COD.AllowDBNull = false
            Me.columnCREDIT_LIMIT.AllowDBNull = false
            Me.columnTAX_CODE1.MaxLength = 10
            Me.columnTAX_CODE2.MaxLength = 10
            Me.columnSALES_CODE.MaxLength = 10
            Me.columnCUSTTYPE_CODE.MaxLength = 10
            Me.columnTAXEXAMPNO1.MaxLength = 15
            Me.columnTAXEXAMPNO2.MaxLength = 15
            Me.columnSHIPNAME.MaxLength = 50
            Me.columnSHIPADDR1.MaxLength = 50
            Me.columnSHIPADDR2.MaxLength = 50
            Me.columnSHIPADDR3.MaxLength = 50
            Me.columnSHIPADDR4.MaxLength = 50
            Me.columnIS_SUSPEND.AllowDBNull = false
            Me.columnIS_PRINTSTM.AllowDBNull = false
            Me.columnNOTES.MaxLength = 150
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose fields start as DBNull. The caller fills it and
        ''' attaches it with Rows.Add, which is the alternative to the positional
        ''' AddMST_CUSTOMERRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_CUSTOMERRow() As MST_CUSTOMERRow
            Return CType(Me.NewRow,MST_CUSTOMERRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this for every row it creates, including rows loaded from XML or
        ''' filled from a database, so every row in this table is an MST_CUSTOMERRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_CUSTOMERRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays, for example
        ''' the result of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_CUSTOMERRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first so that ordinary RowChanged handlers fire. The typed event is
        ''' raised only when its backing delegate has subscribers, which avoids creating argument
        ''' objects nobody reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_CUSTOMERRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowChanged(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed to the row, so a handler that throws here stops the
        ''' change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_CUSTOMERRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowChanging(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The row is then in the Deleted state, so a handler must read its
        ''' values through DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_CUSTOMERRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowDeleted(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the row's current values are still readable. An exception
        ''' thrown from a handler cancels the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_CUSTOMERRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowDeleting(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so unlike row.Delete it
        ''' leaves no Deleted row behind for a later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. It registers
        ''' the whole DataSet schema in xs, then describes the content as a sequence of any XSD
        ''' schema elements followed by one DiffGram element. Two fixed attributes carry the DataSet
        ''' namespace and this table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet instance is created only to obtain its serializable schema and its
            ' Namespace value.
            Dim ds As CSARChequeDataset = New CSARChequeDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MinOccurs of 0 with a MaxOccurs of Decimal.MaxValue lets the embedded schema
            ' appear any number of times, including none.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates those elements when a matching schema is known and skips
            ' them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one DiffGram element
            ' holding the row data must follow the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet's namespace ties the serialized table to the
            ' schema added to xs above.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The fixed type name lets a reader map the serialized content back to this typed
            ' table class.
            attribute2.FixedValue = "MST_CUSTOMERDataTable"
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
    Partial Public Class TRN_ARCHEQUEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references returned by the read-only Column properties below. They hold
        ''' Nothing until initialisation assigns them, and both InitVars and the constructors depend
        ''' on them being set before typed access.
        ''' </summary>
        Private columnARCHEQUENO As Global.System.Data.DataColumn
        
        Private columnARCHEQUE_CODE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_CODE As Global.System.Data.DataColumn
        
        Private columnBANKNO As Global.System.Data.DataColumn
        
        Private columnCHEQUE_DATE As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnCHEQUE_AMT As Global.System.Data.DataColumn
        
        Private columnRECONCILED As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnCURR_RATE As Global.System.Data.DataColumn
        
        Private columnDOMESTIC_TOTAL As Global.System.Data.DataColumn
        
        Private columnTOTAL_CHEQUE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_NAME As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_ADDR1 As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_ADDR2 As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_ADDR3 As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_ADDR4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Delegates with False, so a table made this way skips InitExpressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the setup so the table applies column and constraint setup
        ''' together at EndInit rather than one piece at a time. InitExpressions runs only when the
        ''' caller passes True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal shouldInitExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_ARCHEQUE"
            Me.BeginInit
            Me.InitClass
            If (shouldInitExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, without its columns or rows. The
        ''' source must belong to a DataSet, because each setting is compared with table.DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when the source differs from its DataSet. Otherwise the
            ' new table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores schema and data from the serialized stream, and InitClass
        ''' is not run on this path. InitVars then binds the column fields to the restored columns
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors return the cached DataColumn objects, so callers can index rows or build
        ''' Select and Compute expressions without looking columns up by name each time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHEQUENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHEQUENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHEQUE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHEQUE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHEQUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHEQUE_DATE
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
        Public ReadOnly Property CHEQUE_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHEQUE_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECONCILEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECONCILED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMESTIC_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMESTIC_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_CHEQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_CHEQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_ADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_ADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_ADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_ADDR4
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable False hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes the row collection directly, so an index outside 0 to Count minus 1 throws. The
        ''' cast to TRN_ARCHEQUERow assumes every row in the table is of that typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ARCHEQUERow
            Get
                Return CType(Me.Rows(index),TRN_ARCHEQUERow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events whose handlers receive TRN_ARCHEQUERowChangeEvent arguments instead of
        ''' the base DataRowChangeEventArgs.
        ''' </summary>
        Public Event TRN_ARCHEQUERowChanging As TRN_ARCHEQUERowChangeEventHandler
        
        Public Event TRN_ARCHEQUERowChanged As TRN_ARCHEQUERowChangeEventHandler
        
        Public Event TRN_ARCHEQUERowDeleting As TRN_ARCHEQUERowChangeEventHandler
        
        Public Event TRN_ARCHEQUERowDeleted As TRN_ARCHEQUERowChangeEventHandler
        
    End Class
    
End Class
