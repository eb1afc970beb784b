Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "POSDBDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/POSDBDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_ITEM_TYPE = New MST_ITEM_TYPEDataTable()
        MyBase.Tables.Add(Me.tableMST_ITEM_TYPE)
        Me.tableMST_ITEMS = New MST_ITEMSDataTable()
        MyBase.Tables.Add(Me.tableMST_ITEMS)
        Me.tableMST_ITMCOLOR = New MST_ITMCOLORDataTable()
        MyBase.Tables.Add(Me.tableMST_ITMCOLOR)
        Me.tableMST_ITMGRP = New MST_ITMGRPDataTable()
        MyBase.Tables.Add(Me.tableMST_ITMGRP)
        Me.tableMST_ITMSIZE = New MST_ITMSIZEDataTable()
        MyBase.Tables.Add(Me.tableMST_ITMSIZE)
        Me.tableMST_POSSET = New MST_POSSETDataTable()
        MyBase.Tables.Add(Me.tableMST_POSSET)
        Me.tableMST_POSUSER = New MST_POSUSERDataTable()
        MyBase.Tables.Add(Me.tableMST_POSUSER)
        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable()
        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)
        Me.tableTRN_ITEM_BAL = New TRN_ITEM_BALDataTable()
        MyBase.Tables.Add(Me.tableTRN_ITEM_BAL)
        Me.tableTRN_PRMRULES = New TRN_PRMRULESDataTable()
        MyBase.Tables.Add(Me.tableTRN_PRMRULES)
        Me.tableTRN_PROMO = New TRN_PROMODataTable()
        MyBase.Tables.Add(Me.tableTRN_PROMO)
        Me.tableTRN_PROMOITM = New TRN_PROMOITMDataTable()
        MyBase.Tables.Add(Me.tableTRN_PROMOITM)
        Me.tableTRN_PROMORP = New TRN_PROMORPDataTable()
        MyBase.Tables.Add(Me.tableTRN_PROMORP)
        Me.tableTRN_POS = New TRN_POSDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_POS)
        Me.tableTRN_POSD = New TRN_POSDDataTable()
        MyBase.Tables.Add(Me.tableTRN_POSD)
        Me.tableTRN_POSPAY = New TRN_POSPAYDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_POSPAY)
        Me.tableMST_CURRENCY = New MST_CURRENCYDataTable()
        MyBase.Tables.Add(Me.tableMST_CURRENCY)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.tableTRN_OPERATION = New TRN_OPERATIONDataTable()
        MyBase.Tables.Add(Me.tableTRN_OPERATION)
        Me.relationFK_MST_ITEMS_MST_ITEM_TYPE = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITEM_TYPE", New Global.System.Data.DataColumn() {Me.tableMST_ITEM_TYPE.ITEM_TYPE_NOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITEM_TYPE_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITEM_TYPE)
        Me.relationFK_MST_ITEMS_MST_ITMCOLOR = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMCOLOR", New Global.System.Data.DataColumn() {Me.tableMST_ITMCOLOR.COLOR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.COLOR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMCOLOR)
        Me.relationFK_MST_ITEMS_MST_ITMGRP = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMGRP", New Global.System.Data.DataColumn() {Me.tableMST_ITMGRP.ITMGRP_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITMGRP_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMGRP)
        Me.relationFK_MST_ITEMS_MST_ITMSIZE = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMSIZE", New Global.System.Data.DataColumn() {Me.tableMST_ITMSIZE.SIZE_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.SIZE_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMSIZE)
        Me.relationFK_TRN_PRMRULES_TRN_PROMO = New Global.System.Data.DataRelation("FK_TRN_PRMRULES_TRN_PROMO", New Global.System.Data.DataColumn() {Me.tableTRN_PROMO.PRMNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PRMRULES.PRMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PRMRULES_TRN_PROMO)
        Me.relationFK_TRN_PROMOITM_MST_ITEMS = New Global.System.Data.DataRelation("FK_TRN_PROMOITM_MST_ITEMS", New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PROMOITM.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PROMOITM_MST_ITEMS)
        Me.relationFK_TRN_PROMOITM_TRN_PROMO = New Global.System.Data.DataRelation("FK_TRN_PROMOITM_TRN_PROMO", New Global.System.Data.DataColumn() {Me.tableTRN_PROMO.PRMNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PROMOITM.PRMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PROMOITM_TRN_PROMO)
        Me.relationFK_TRN_PROMORP_TRN_PROMORULE = New Global.System.Data.DataRelation("FK_TRN_PROMORP_TRN_PROMORULE", New Global.System.Data.DataColumn() {Me.tableTRN_PRMRULES.PRMRULENOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PROMORP.PRMRULENOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PROMORP_TRN_PROMORULE)
        Me.relationFK_TRN_POSD_TRN_POS = New Global.System.Data.DataRelation("FK_TRN_POSD_TRN_POS", New Global.System.Data.DataColumn() {Me.tableTRN_POS.POSNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSD.POSNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSD_TRN_POS)
        Me.relationFK_TRN_POSPAY_TRN_POS = New Global.System.Data.DataRelation("FK_TRN_POSPAY_TRN_POS", New Global.System.Data.DataColumn() {Me.tableTRN_POS.POSNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSPAY.POSNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSPAY_TRN_POS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITEM_TYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITEMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITMCOLOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITMGRP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITMSIZE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_POSSET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_POSUSER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_WAREHOUSE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ITEM_BAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PRMRULES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PROMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PROMOITM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PROMORP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSPAY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CURRENCY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_OPERATION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As POSDBDataset = New POSDBDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.TRN_POS.TOTALPAYColumn.Expression = "SUM(CHILD(FK_TRN_POSPAY_TRN_POS).PAYAMT)"
        Me.TRN_POS.TOTALSALESColumn.Expression = "SUM(CHILD(FK_TRN_POSD_TRN_POS).TOTALAMT)"
        Me.TRN_POS.TOTALCHGColumn.Expression = "SUM(CHILD(FK_TRN_POSPAY_TRN_POS).CHGAMT)"
        Me.TRN_POS.TATALTAXColumn.Expression = "SUM(CHILD(FK_TRN_POSD_TRN_POS).TAXAMT)"
        Me.TRN_POSPAY.CHGAMTColumn.Expression = "IIF(PAYAMT < 0, PAYAMT, 0)"
    End Sub
    
    Public Sub SetLocalPOSRowState()
        Dim opAdapter As New POSDBDatasetTableAdapters.TRN_OPERATIONTableAdapter
        opAdapter.Fill(Me.TRN_OPERATION)
        Dim posdOps() As DataRow
        Dim payOps() As DataRow
        Dim posOps() As DataRow = Me.TRN_OPERATION.Select("TABLENAME='TRN_POS'")
        Dim posRow As DataRow
        Dim posdRow As DataRow
        Dim payRow As DataRow
        For Each op As DataRow In posOps
            posRow = Me.TRN_POS.FindByPOSNO(CType(op("TABLEKEY"), Guid))
            If posRow IsNot Nothing AndAlso posRow.RowState = DataRowState.Unchanged Then
                Select Case CInt(op("OPERATION"))
                    Case 0
                        posRow.SetAdded()
                    Case 1
                        posRow.SetModified()
                End Select
            End If
        Next
        posdOps = Me.TRN_OPERATION.Select("TABLENAME='TRN_POSD'")
        For Each op As DataRow In posdOps
            posdRow = Me.TRN_POSD.FindByPOSDNO(CType(op("TABLEKEY"), Guid))
            If posdRow IsNot Nothing AndAlso posdRow.RowState = DataRowState.Unchanged Then
                Select Case CInt(op("OPERATION"))
                    Case 0
                        posdRow.SetAdded()
                    Case 1
                        posdRow.SetModified()
                End Select
            End If
        Next
        payOps = Me.TRN_OPERATION.Select("TABLENAME='TRN_POSPAY'")
        For Each op As DataRow In payOps
            payRow = Me.TRN_POSPAY.FindByPAYNO(CType(op("TABLEKEY"), Guid))
            If payRow IsNot Nothing AndAlso payRow.RowState = DataRowState.Unchanged Then
                Select Case CInt(op("OPERATION"))
                    Case 0
                        payRow.SetAdded()
                    Case 1
                        payRow.SetModified()
                End Select
            End If
        Next
    End Sub
    
    Public Function SavePOSToDB(Optional ByVal SkipOp As Boolean = False) As Boolean
        Dim trans As System.Data.SqlClient.SqlTransaction
        Dim opAdapter As POSDBDatasetTableAdapters.TRN_OPERATIONTableAdapter
        Dim posAdapter As New POSDBDatasetTableAdapters.TRN_POSTableAdapter
        Dim posdAdapter As New POSDBDatasetTableAdapters.TRN_POSDTableAdapter
        Dim payAdapter As New POSDBDatasetTableAdapters.TRN_POSPAYTableAdapter
        opAdapter = New POSDBDatasetTableAdapters.TRN_OPERATIONTableAdapter
        posAdapter.Connection.Open()
        trans = posAdapter.Connection.BeginTransaction()
        posAdapter.SetCommandsTransaction(posAdapter.Connection, trans)
        posdAdapter.SetCommandsTransaction(posAdapter.Connection, trans)
        payAdapter.SetCommandsTransaction(posAdapter.Connection, trans)
        opAdapter.SetCommandsTransaction(posAdapter.Connection, trans)
        Try
            Dim addedPOS() As DataRow = Me.TRN_POS.Select("", "", DataViewRowState.Added)
            If Not SkipOp Then
                RecordOperation(addedPOS)
            End If
            posAdapter.Update(addedPOS)
            Dim addedPOSD() As DataRow = Me.TRN_POSD.Select("", "", DataViewRowState.Added)
            If Not SkipOp Then
                RecordOperation(addedPOSD)
            End If
            posdAdapter.Update(addedPOSD)
            Dim modifiedPOSD() As DataRow
            Dim modifiedPOS() As DataRow
            Dim addedPay() As DataRow = Me.TRN_POSPAY.Select("", "", DataViewRowState.Added)
            If Not SkipOp Then
                RecordOperation(addedPay)
            End If
            payAdapter.Update(addedPay)
            modifiedPOS = Me.TRN_POS.Select("", "", DataViewRowState.ModifiedCurrent)
            If Not SkipOp Then
                RecordOperation(modifiedPOS)
            End If
            posAdapter.Update(modifiedPOS)
            modifiedPOSD = Me.TRN_POSD.Select("", "", DataViewRowState.ModifiedCurrent)
            If Not SkipOp Then
                RecordOperation(modifiedPOSD)
            End If
            posdAdapter.Update(modifiedPOSD)
            Dim modifiedPay() As DataRow = Me.TRN_POSPAY.Select("", "", DataViewRowState.ModifiedCurrent)
            If Not SkipOp Then
                RecordOperation(modifiedPay)
            End If
            payAdapter.Update(modifiedPay)
            payAdapter.Update(Me.TRN_POSPAY.Select("", "", DataViewRowState.Deleted))
            posdAdapter.Update(Me.TRN_POSD.Select("", "", DataViewRowState.Deleted))
            posAdapter.Update(Me.TRN_POS.Select("", "", DataViewRowState.Deleted))
            opAdapter.Update(Me.TRN_OPERATION)
            trans.Commit()
            posAdapter.Connection.Close()
            Me.AcceptChanges()
            Return True
        Catch ex As Exception
            trans.Rollback()
            posAdapter.Connection.Close()
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
    
    Public Sub RecordOperation(ByVal InRows() As DataRow)
        Dim opRow As TRN_OPERATIONRow
        Dim found() As DataRow
        For Each row As DataRow In InRows
            found = Me.TRN_OPERATION.Select(String.Format("(TABLENAME='{0}') AND (TABLEKEY='{1}')", row.Table.TableName, row(0)))
            If found.Length > 0 Then
                Select Case row.RowState
                    Case DataRowState.Added
                        found(0)("OPERATION") = 0
                    Case DataRowState.Modified
                        If CInt(found(0)("OPERATION")) <> 0 Then
                            found(0)("OPERATION") = 1
                        End If
                End Select
            Else
                opRow = Me.TRN_OPERATION.NewTRN_OPERATIONRow()
                opRow("OP_CODE") = Guid.NewGuid()
                opRow("TABLEKEY") = row(0)
                opRow("TABLENAME") = row.Table.TableName
                Select Case row.RowState
                    Case DataRowState.Added
                        opRow("OPERATION") = 0
                    Case DataRowState.Modified
                        opRow("OPERATION") = 1
                End Select
                Me.TRN_OPERATION.AddTRN_OPERATIONRow(opRow)
            End If
        Next
    End Sub
    
    Public Sub ClearPOSOp()
        Dim opAdapter As New POSDBDatasetTableAdapters.TRN_OPERATIONTableAdapter
        Me.TRN_OPERATION.Clear()
        opAdapter.Fill(Me.TRN_OPERATION)
        For Each row As DataRow In Me.TRN_OPERATION.Rows
            row.Delete()
        Next
        opAdapter.Update(Me.TRN_OPERATION)
        Me.TRN_OPERATION.AcceptChanges()
    End Sub
    
    Public Sub ClearPOS()
        Dim posAdapter As New POSDBDatasetTableAdapters.TRN_POSTableAdapter
        Dim posdAdapter As New POSDBDatasetTableAdapters.TRN_POSDTableAdapter
        Dim payAdapter As New POSDBDatasetTableAdapters.TRN_POSPAYTableAdapter
        Me.TRN_POSPAY.Clear()
        Me.TRN_POSD.Clear()
        Me.TRN_POS.Clear()
        posAdapter.Fill(Me.TRN_POS)
        posdAdapter.Fill(Me.TRN_POSD)
        payAdapter.Fill(Me.TRN_POSPAY)
        For Each row As DataRow In Me.TRN_POSPAY.Rows
            row.Delete()
        Next
        For Each row As DataRow In Me.TRN_POSD.Rows
            row.Delete()
        Next
        For Each row As DataRow In Me.TRN_POS.Rows
            row.Delete()
        Next
        ' SavePOSToDB accepts the deletions itself, and only when they were saved.
        SavePOSToDB(True)
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ITEM_TYPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnITEM_TYPE_NO As Global.System.Data.DataColumn
        
        Private columnITEM_TYPE_NAME As Global.System.Data.DataColumn
        
        Private columnIS_SERVICE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ITEM_TYPE"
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
        Public ReadOnly Property ITEM_TYPE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_TYPE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_TYPE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_TYPE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_SERVICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_SERVICE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ITEM_TYPERow
            Get
                Return CType(Me.Rows(index),MST_ITEM_TYPERow)
            End Get
        End Property
        
        Public Event MST_ITEM_TYPERowChanging As MST_ITEM_TYPERowChangeEventHandler
        
        Public Event MST_ITEM_TYPERowChanged As MST_ITEM_TYPERowChangeEventHandler
        
        Public Event MST_ITEM_TYPERowDeleting As MST_ITEM_TYPERowChangeEventHandler
        
        Public Event MST_ITEM_TYPERowDeleted As MST_ITEM_TYPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ITEM_TYPERow(ByVal row As MST_ITEM_TYPERow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
