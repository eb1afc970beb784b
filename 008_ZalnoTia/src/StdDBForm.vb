''' <summary>
''' Base of the data screens: a toolbar with the record navigator and New, Edit, Delete, Save,
''' Cancel, Print and Find, and the state of the screen (DBStatus) with the events the screens
''' handle. The host sets SystemInfo, SystemManager, the rights and then calls CallAfterFormInit;
''' the screen's Load calls BindDataSource with its master list.
''' </summary>
Partial Public Class StdDBForm
    Implements IContainerControl

    Protected m_KeyInfo As FormKeyInfo
    Private m_SystemManager As IZalnoTia
    Private m_BindingSource As BindingSource
    Private m_DBStatus As FormDBStatus = FormDBStatus.NoData
    Private m_SkipValidate As Integer
    Private m_ShowNavigator As Boolean = True
    Private m_AllowAdd As Boolean = True
    Private m_AllowEdit As Boolean = True
    Private m_AllowDel As Boolean = True
    Private m_AllowPrint As Boolean = True
    Private m_SearchField As String = ""
    Private m_SearchValue As Object

    Public Event BeforeNewAndEdit(ByVal Sender As Object, ByVal e As BeforeAfterEditNewEventAgrs)
    Public Event AfterNewAndEdit(ByVal Sender As Object, ByVal e As BeforeAfterEditNewEventAgrs)
    Public Event BeforeValidateSave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event AfterValidateSave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event tsbtnSaveClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event BeforeCtrlEnableSave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event AfterCtrlEnableSave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event AftertsbtnSaveclick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event BeforesbtnCancelClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event tsbtnCancelClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event AftertsbtnCancelClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event tsbtnPrintClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event DBStatusChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event AfterFormInit(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>Raised on the caller before the called screen is shown; CurrentForm is the called screen.</summary>
    Public Event BeforeCallForm(ByVal CurrentForm As StdDBForm, ByRef InFormKeyInfo As FormKeyInfo, ByRef InDataset As DataSet)
    ''' <summary>Raised on the caller after the called screen closed, with its key and dataset.</summary>
    Public Event AfterCallForm(ByVal CurrentForm As StdDBForm, ByRef InFormKeyInfo As FormKeyInfo, ByRef InDataset As DataSet)
    ''' <summary>Raised on a called screen once it has been positioned on the key it was called with.</summary>
    Public Event AfterCallFormSearch(ByVal sender As Object, ByVal e As EventArgs)

#Region "Properties"
    Public Overridable Property KeyInfo() As FormKeyInfo
        Get
            Return m_KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            m_KeyInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The server. Screens override it, set the base first and load their data; the host sets it
    ''' after SystemInfo and before the screen is shown.
    ''' </summary>
    Public Overridable Property SystemManager() As IZalnoTia
        Get
            Return m_SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            m_SystemManager = value
            HoldDetailLists(True)
            If m_MonoValidatingKey IsNot Nothing Then
                WatchDataMembers()
                BindAsNet(Me)
                ConnectControls(Me)
                For Each Grid As DataGridView In AllGrids(Me)
                    MapComboCells(Grid)
                Next
            End If
        End Set
    End Property

    Public Property SystemInfo() As JalsaLia.CSSystemInfo

    Protected ReadOnly Property BusinessDate() As Date
        Get
            Return SystemInfo.BusinessDate
        End Get
    End Property

    ''' <summary>The user's rights: an ArrayList of JalsaLia.FormCreateInfoDef, one per screen.</summary>
    Public Property FormsSecurityInfo() As ArrayList

    Public Property PrintEngine() As Object

    ''' <summary>The screen's live dataset; NeedSave and CallForm's table refresh work on it.</summary>
    Public Overridable Property Dataset() As DataSet

    Public Overridable ReadOnly Property FirstControl() As Control
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property DBStatus() As FormDBStatus
        Get
            Return m_DBStatus
        End Get
    End Property

    Public Property AllowAdd() As Boolean
        Get
            Return m_AllowAdd
        End Get
        Set(ByVal value As Boolean)
            m_AllowAdd = value
            CheckNvgButtons()
        End Set
    End Property

    Public Property AllowEdit() As Boolean
        Get
            Return m_AllowEdit
        End Get
        Set(ByVal value As Boolean)
            m_AllowEdit = value
            CheckNvgButtons()
        End Set
    End Property

    Public Property AllowDel() As Boolean
        Get
            Return m_AllowDel
        End Get
        Set(ByVal value As Boolean)
            m_AllowDel = value
            CheckNvgButtons()
        End Set
    End Property

    Public Property AllowPrint() As Boolean
        Get
            Return m_AllowPrint
        End Get
        Set(ByVal value As Boolean)
            m_AllowPrint = value
            CheckNvgButtons()
        End Set
    End Property

    ''' <summary>False hides the whole toolbar (inquiry screens).</summary>
    Public Property ShowNavigator() As Boolean
        Get
            Return m_ShowNavigator
        End Get
        Set(ByVal value As Boolean)
            m_ShowNavigator = value
            BindingNavigator1.Visible = value
        End Set
    End Property

    ''' <summary>True while a record is added, edited or deleted, or the dataset holds unsaved changes.</summary>
    Public ReadOnly Property NeedSave() As Boolean
        Get
            Return IsEditing() OrElse (Dataset IsNot Nothing AndAlso Dataset.HasChanges())
        End Get
    End Property
#End Region

#Region "Called by the screens"
    ''' <summary>Hides or shows only the record moving items of the toolbar.</summary>
    Public Sub SetNavigatorVisible(ByVal InVisible As Boolean)
        For Each Item As ToolStripItem In New ToolStripItem() {BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator}
            Item.Visible = InVisible
        Next
    End Sub

    ''' <summary>Called by the host once the rights are set; screens override it to change them.</summary>
    Public Overridable Sub CallAfterFormInit()
        RaiseEvent AfterFormInit(Me, EventArgs.Empty)
        CheckNvgButtons()
    End Sub

    ''' <summary>The screen's input controls follow InValue: True in New and Edit, False otherwise.</summary>
    Public Overridable Sub DBControlsEnabled(ByVal InValue As Boolean)
    End Sub

    ''' <summary>Makes InBindingSource the list the toolbar moves through, adds to and deletes from.</summary>
    Protected Sub BindDataSource(ByVal InBindingSource As BindingSource)
        If m_BindingSource IsNot Nothing Then
            RemoveHandler m_BindingSource.ListChanged, AddressOf BindingSource_Changed
            RemoveHandler m_BindingSource.PositionChanged, AddressOf BindingSource_Changed
        Else
            AddHandler BindingNavigator1.RefreshItems, AddressOf BindingSource_Changed
        End If
        m_BindingSource = InBindingSource
        m_SkipValidate += 1
        Try
            If m_MonoValidatingKey IsNot Nothing Then
                RestoreDataMembers()
                WatchDetailParents()
                BindAsNet(Me)
                ShowRowChanges(Me)
                KeepValidatingCancel(Me)
            End If
            BindingNavigator1.BindingSource = InBindingSource
            DBControlsEnabled(False)
        Finally
            m_SkipValidate -= 1
        End Try
        AddHandler m_BindingSource.ListChanged, AddressOf BindingSource_Changed
        AddHandler m_BindingSource.PositionChanged, AddressOf BindingSource_Changed
        SetDBStatus(BrowseStatus())
    End Sub

    ''' <summary>
    ''' True when Validating and change handlers are to do nothing: outside New and Edit, and while
    ''' the base binds, leaves editing or cancels.
    ''' </summary>
    Protected Function CheckSkipValidate() As Boolean
        Return m_SkipValidate > 0 OrElse Not (m_DBStatus = FormDBStatus.NewData OrElse m_DBStatus = FormDBStatus.EDIT)
    End Function

    Protected Sub SetFormError(ByVal InControl As Control, ByVal InMsg As String)
        ErrorProvider1.SetError(InControl, InMsg)
    End Sub

    ''' <summary>
    ''' False (with the error shown on InControl) when InRequired and the text is empty, or when the
    ''' text is longer than the MaxLength of the column the control's first binding writes to.
    ''' </summary>
    Protected Function ValidateLength(ByVal InControl As Control, ByVal InRequired As Boolean) As Boolean
        If CheckSkipValidate() Then Return True
        Dim Text As String = InControl.Text
        If InRequired AndAlso Text.Trim().Length = 0 Then
            SetFormError(InControl, "Value required !")
            Return False
        End If
        Dim MaxLength As Integer = BoundMaxLength(InControl)
        If MaxLength > 0 AndAlso Text.Length > MaxLength Then
            SetFormError(InControl, "Length exceeds limit [" & MaxLength & "] char(s) !")
            Return False
        End If
        SetFormError(InControl, "")
        Return True
    End Function

    ''' <summary>Shows a grid's data error once instead of the grid's own dialog.</summary>
    Protected Sub HandleGridError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        e.ThrowException = False
        If (e.Context And DataGridViewDataErrorContexts.Display) = 0 Then MsgBox(e.Exception.Message)
    End Sub

    ''' <summary>Repaints the grid so cells computed from the row show the values just written.</summary>
    Protected Sub RefreshGridCells(ByVal InGrid As DataGridView)
        InGrid.Invalidate()
    End Sub

    ''' <summary>Upper-cases typing in the grid column named InColumnName.</summary>
    Protected Sub ForceUpperGridColumnTextbox(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs, ByVal InColumnName As String)
        Dim Box As TextBox = TryCast(e.Control, TextBox)
        If Box Is Nothing Then Return
        If CType(sender, DataGridView).CurrentCell.OwningColumn.Name = InColumnName Then
            Box.CharacterCasing = CharacterCasing.Upper
        Else
            Box.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub

    ''' <summary>Enables the toolbar items for the state, the rights and the list.</summary>
    Protected Overridable Sub CheckNvgButtons()
        Dim Editing As Boolean = IsEditing()
        Dim HasRows As Boolean = m_BindingSource IsNot Nothing AndAlso m_BindingSource.Count > 0
        tsbtnNew.Enabled = m_BindingSource IsNot Nothing AndAlso Not Editing AndAlso m_AllowAdd
        tsbtnEdit.Enabled = HasRows AndAlso Not Editing AndAlso m_AllowEdit
        tsbtnDelete.Enabled = HasRows AndAlso Not Editing AndAlso m_AllowDel
        tsbtnSave.Enabled = NeedSave
        tsbtnCancel.Enabled = tsbtnSave.Enabled
        tsbtnPrint.Enabled = Not Editing AndAlso m_AllowPrint
        tsbtnFind.Enabled = HasRows AndAlso Not Editing
        Dim Moving As Boolean = HasRows AndAlso Not Editing
        BindingNavigatorMoveFirstItem.Enabled = Moving AndAlso m_BindingSource.Position > 0
        BindingNavigatorMovePreviousItem.Enabled = BindingNavigatorMoveFirstItem.Enabled
        BindingNavigatorMoveNextItem.Enabled = Moving AndAlso m_BindingSource.Position < m_BindingSource.Count - 1
        BindingNavigatorMoveLastItem.Enabled = BindingNavigatorMoveNextItem.Enabled
        BindingNavigatorPositionItem.Enabled = Moving
    End Sub
#End Region

#Region "CallForm"
    ''' <summary>
    ''' Opens the screen named "Assembly.Class" (any case) modally with this screen's session and
    ''' the user's rights for it. With InKeyField it is positioned on InKeyField = InKeyValue. Then
    ''' the table InTableName of this screen's Dataset is refreshed in place from the called
    ''' screen's saved rows. Returns the called screen's key.
    ''' </summary>
    Public Function CallForm(ByVal InFormName As String, ByVal InTableName As String, ByVal InKeyField As String, ByVal InKeyValue As Object) As FormKeyInfo
        Dim FormType As Type = FindFormType(InFormName)
        If FormType Is Nothing Then
            MsgBox("Screen " & InFormName & " not found !")
            Return New FormKeyInfo
        End If
        Dim Called As StdDBForm = CType(Activator.CreateInstance(FormType), StdDBForm)
        Try
            Called.SystemInfo = SystemInfo
            Called.SystemManager = SystemManager
            Called.FormsSecurityInfo = FormsSecurityInfo
            Called.PrintEngine = PrintEngine
            Called.SetRights(Me, FormType.FullName)
            Called.CallAfterFormInit()
            Called.m_SearchField = InKeyField
            Called.m_SearchValue = InKeyValue
            Dim CalledKeyInfo As FormKeyInfo = Called.m_KeyInfo
            Dim CalledDataset As DataSet = Called.Dataset
            RaiseEvent BeforeCallForm(Called, CalledKeyInfo, CalledDataset)
            Called.ShowDialog()
            CalledKeyInfo = Called.m_KeyInfo
            If Called.m_BindingSource Is Nothing OrElse Called.m_BindingSource.Current IsNot Nothing Then CalledKeyInfo = Called.KeyInfo
            CalledDataset = Called.Dataset
            RaiseEvent AfterCallForm(Called, CalledKeyInfo, CalledDataset)
            If InTableName <> "" Then
                ' Mono: a combo whose list changed shows no item, which Save would write back;
                ' the current record's combos show again what they showed.
                Dim Combos As List(Of ListControl) = If(m_BindingSource Is Nothing, New List(Of ListControl), (From b As Binding In BindingContext(m_BindingSource).Bindings Where TypeOf b.Control Is ListControl Select CType(b.Control, ListControl)).ToList())
                Dim Shown As List(Of Object) = Combos.Select(Function(c) c.SelectedValue).ToList()
                m_SkipValidate += 1
                Try
                    RefreshTable(InTableName, Called.Dataset)
                    For i As Integer = 0 To Combos.Count - 1
                        If Shown(i) IsNot Nothing AndAlso Not Equals(Combos(i).SelectedValue, Shown(i)) Then Combos(i).SelectedValue = Shown(i)
                    Next
                Finally
                    m_SkipValidate -= 1
                End Try
            End If
            Return CalledKeyInfo
        Finally
            Called.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The form type named "Assembly.Class", matched without regard to case: looked up in the loaded
    ''' assemblies, else in the assembly named by the first part, loaded by name. Nothing if absent.
    ''' </summary>
    Public Shared Function FindFormType(ByVal InFormName As String) As Type
        For Each Asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
            Dim Found As Type = Asm.GetType(InFormName, False, True)
            If Found IsNot Nothing Then Return Found
        Next
        Try
            Return Reflection.Assembly.Load(InFormName.Split("."c)(0)).GetType(InFormName, False, True)
        Catch ex As IO.FileNotFoundException
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The rights of FormsSecurityInfo's entry for InClassName (none if it may not be viewed);
    ''' without an entry, the rights of InCaller.
    ''' </summary>
    Private Sub SetRights(ByVal InCaller As StdDBForm, ByVal InClassName As String)
        m_AllowAdd = InCaller.m_AllowAdd
        m_AllowEdit = InCaller.m_AllowEdit
        m_AllowDel = InCaller.m_AllowDel
        m_AllowPrint = InCaller.m_AllowPrint
        If FormsSecurityInfo Is Nothing Then Return
        For Each Entry As Object In FormsSecurityInfo
            If TypeOf Entry Is JalsaLia.FormCreateInfoDef Then
                Dim Info As JalsaLia.FormCreateInfoDef = CType(Entry, JalsaLia.FormCreateInfoDef)
                If String.Equals(Info.ClassName, InClassName, StringComparison.OrdinalIgnoreCase) Then
                    m_AllowAdd = Info.AllowAdd AndAlso Info.AllowView
                    m_AllowEdit = Info.AllowEdit AndAlso Info.AllowView
                    m_AllowDel = Info.AllowDel AndAlso Info.AllowView
                    m_AllowPrint = Info.AllowPrint AndAlso Info.AllowView
                    Return
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Brings this screen's table InTableName to the saved rows of the same table in InSource,
    ''' keeping the table object: rows are matched on the primary key, columns by name.
    ''' </summary>
    Private Sub RefreshTable(ByVal InTableName As String, ByVal InSource As DataSet)
        If Dataset Is Nothing OrElse InSource Is Nothing Then Return
        If Not Dataset.Tables.Contains(InTableName) OrElse Not InSource.Tables.Contains(InTableName) Then Return
        Dim Target As DataTable = Dataset.Tables(InTableName)
        Dim Source As DataTable = InSource.Tables(InTableName)
        If Target.PrimaryKey.Length = 0 OrElse Not Target.PrimaryKey.All(Function(k) Source.Columns.Contains(k.ColumnName)) Then Return
        Dim Columns = (From c As DataColumn In Target.Columns Where c.Expression = "" AndAlso Source.Columns.Contains(c.ColumnName)).ToList()
        Dim Kept As New HashSet(Of DataRow)
        For Each SourceRow As DataRow In Source.Rows
            If SourceRow.RowState = DataRowState.Added Then Continue For
            Dim Key As Object() = Target.PrimaryKey.Select(Function(k) SourceRow(k.ColumnName, DataRowVersion.Original)).ToArray()
            Dim Row As DataRow = Target.Rows.Find(Key)
            If Row Is Nothing Then Row = Target.NewRow()
            For Each Column As DataColumn In Columns
                If Row.RowState = DataRowState.Detached OrElse Not Column.ReadOnly Then Row(Column) = SourceRow(Column.ColumnName, DataRowVersion.Original)
            Next
            If Row.RowState = DataRowState.Detached Then Target.Rows.Add(Row)
            Kept.Add(Row)
        Next
        For i As Integer = Target.Rows.Count - 1 To 0 Step -1
            If Not Kept.Contains(Target.Rows(i)) Then Target.Rows.RemoveAt(i)
        Next
        Target.AcceptChanges()
    End Sub
#End Region

#Region "Toolbar"
    Private Sub tsbtnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnNew.Click
        NewOrEdit(True)
    End Sub

    Private Sub tsbtnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnEdit.Click
        NewOrEdit(False)
    End Sub

    Private Sub NewOrEdit(ByVal InIsNew As Boolean)
        Dim e As New BeforeAfterEditNewEventAgrs(InIsNew)
        RaiseEvent BeforeNewAndEdit(Me, e)
        If e.Cancel Then Return
        If InIsNew Then
            ' Mono: a grid's new-row line would move its list, which the new record empties, to a
            ' line it does not have, and fail; the line is off while the record is added.
            WithoutNewRowLines(If(m_MonoValidatingKey Is Nothing, {}, AllGrids(Me)), Sub() AddNewRow(m_BindingSource))
        End If
        SetDBStatus(If(InIsNew, FormDBStatus.NewData, FormDBStatus.EDIT))
        ShowEditPage()
        DBControlsEnabled(True)
        RaiseEvent AfterNewAndEdit(Me, New BeforeAfterEditNewEventAgrs(InIsNew))
        Dim First As Control = FirstControl
        If First IsNot Nothing Then First.Select()
        CheckNvgButtons()
    End Sub

    ''' <summary>
    ''' BindingSource.AddNew. The screens' AddingNew handlers add the new row to the table and hand
    ''' it back in NewObject; .NET Framework then only records its position, whereas Mono's
    ''' BindingSource also adds NewObject to the DataView, which refuses it after the row is in.
    ''' Without a handler the list's own new row is made; Mono's BindingSource, unlike .NET's, then
    ''' stays on the row it stood on, so it is moved to the new one.
    ''' </summary>
    Protected Shared Sub AddNewRow(ByVal InSource As BindingSource)
        Dim OldCount As Integer = InSource.Count
        Try
            Dim Added As DataRowView = TryCast(InSource.AddNew(), DataRowView)
            If Added IsNot Nothing AndAlso Added.IsNew Then InSource.Position = InSource.IndexOf(Added)
        Catch ex As Exception When InSource.Count > OldCount AndAlso (TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException)
        End Try
        ' Mono raises no CurrentChanged for the first row of an empty list, so the detail lists
        ' chained to this one are told here that their parent row changed.
        If OldCount = 0 Then InSource.ResetBindings(True)
    End Sub

    Private Sub tsbtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnSave.Click
        Save()
    End Sub

    ''' <summary>
    ''' Validates the input (New and Edit only), lets the screen refuse, then the screen saves in
    ''' tsbtnSaveClick. A refusal or a failed save keeps the state, so the user can mend and save
    ''' again or cancel.
    ''' </summary>
    Private Sub Save()
        ' Mono: a grid still editing a cell of the untyped line, which goes here, fails as the screen
        ' turns its new-row line off; its edit ends first, cancelled if it changed nothing (EditUnchanged),
        ' else a value was typed or picked into it, which the validation below commits into the line.
        ' An edit that changed nothing on another line ends below, its cell validated first.
        For Each Grid As DataGridView In AllGrids(Me).Where(Function(g) g.IsCurrentCellInEditMode AndAlso TryCast(g.CurrentRow.DataBoundItem, DataRowView)?.Row Is m_UntypedLine)
            If EditUnchanged(Grid) Then Grid.CancelEdit() Else m_UntypedLine = Nothing
        Next
        DropAddedLines(m_UntypedLine)
        If m_DBStatus = FormDBStatus.NewData OrElse m_DBStatus = FormDBStatus.EDIT Then
            RaiseEvent BeforeValidateSave(Me, EventArgs.Empty)
            ' Mono: a grid validated does not end the edit of its cell (a check box just clicked), as .NET Framework's does,
            ' and its edit that changed nothing ends uncommitted, refused or not (And), its cell validated in its edit first (CellValidated), as
            ' .NET Framework's grid validates it (Promotion, Adjustment: an Item# picked by Space and saved at once kept the
            ' pick's skip of the lookup, which then skipped the Item# typed next, stored with the picked item's number and name).
            Dim Valid As Boolean
            Try
                Valid = AllGrids(Me).All(Function(g) If(EditUnchanged(g), CellValidated(g) And EndUnchangedEdit(g, False), g.EndEdit(DataGridViewDataErrorContexts.LeaveControl))) AndAlso ValidateChildren(ValidationConstraints.Enabled)
                ' Mono: nor does it commit its line, as .NET Framework's does (the screens' save sums the lines).
                For Each Line As DataRowView In AllGrids(Me).Where(Function(g) Valid AndAlso g.DataSource IsNot m_BindingSource).Select(Function(g) TryCast(TryCast(g.DataSource, BindingSource)?.Current, DataRowView))
                    If Line IsNot Nothing AndAlso Line.IsEdit AndAlso Not Line.IsNew Then Line.EndEdit()
                Next
            Catch ex As DataException
                ' Mono: a grid whose cell refuses its edit ends the edit of the line, which may be refused.
                MsgBox(ex.Message)
            End Try
            RaiseEvent AfterValidateSave(Me, EventArgs.Empty)
            If Not Valid Then Return
        End If
        For Each Grid As DataGridView In AllGrids(Me)
            DropUntypedLine(Grid)
            Try
                AddOwnLine(Grid)
            Catch ex As DataException
                ' A line that cannot be added yet is left to the screen's save, which tells why.
            End Try
        Next
        Dim ce As New System.ComponentModel.CancelEventArgs
        RaiseEvent BeforesbtnSaveclick(Me, ce)
        If ce.Cancel Then Return
        Try
            RaiseEvent tsbtnSaveClick(Me, EventArgs.Empty)
        Catch ex As Exception
            MsgBox(ex.Message)
            CheckNvgButtons()
            Return
        End Try
        m_SkipValidate += 1
        Try
            RaiseEvent BeforeCtrlEnableSave(Me, EventArgs.Empty)
            DBControlsEnabled(False)
            RaiseEvent AfterCtrlEnableSave(Me, EventArgs.Empty)
        Finally
            m_SkipValidate -= 1
        End Try
        ErrorProvider1.Clear()
        SetDBStatus(BrowseStatus())
        RaiseEvent AftertsbtnSaveclick(Me, EventArgs.Empty)
    End Sub

    Private Sub tsbtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnCancel.Click
        Dim ce As New System.ComponentModel.CancelEventArgs
        RaiseEvent BeforesbtnCancelClick(Me, ce)
        If ce.Cancel Then Return
        m_SkipValidate += 1
        Try
            ' Mono: a grid standing on a line the cancel takes away fails as the screen turns its
            ' new-row line off (DBControlsEnabled); the grids leave their lines first, adding none.
            ' Their new-row lines are off while the screen cancels: Mono's list given back its first
            ' line (a deleted line restored) tells its position before it tells of the line, and its
            ' grid, moved there, stood on its new-row line and added a line, which the cancel kept.
            ' A grid without one that still edits a cell ends its edit uncommitted too and leaves its line,
            ' so that Cancel drops what was typed, as on .NET Framework: Mono's kept the edit and, left, committed
            ' the typed value into the row the cancel gave back, or failed on the line the cancel took away
            ' (Promotion: a rule's Qty To typed, then Cancel: Browse showed it and the next Save stored it; on
            ' a rule line added in the Edit, 'Object reference not set ...' three times).
            m_OwnLines.Clear()
            Dim Grids As DataGridView() = If(m_MonoValidatingKey Is Nothing, {}, AllGrids(Me).Where(Function(g) g.AllowUserToAddRows OrElse g.IsCurrentCellInEditMode).ToArray())
            For Each Grid As DataGridView In Grids
                Grid.CancelEdit()
                Grid.CurrentCell = Nothing
            Next
            WithoutNewRowLines(Grids, Sub() RaiseEvent tsbtnCancelClick(Me, EventArgs.Empty))
            DBControlsEnabled(False)
        Finally
            m_SkipValidate -= 1
        End Try
        ErrorProvider1.Clear()
        SetDBStatus(BrowseStatus())
        RaiseEvent AftertsbtnCancelClick(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Removes the current record with the detail rows the screen shows under it, then saves at
    ''' once with the state DB_DELETE.
    ''' </summary>
    Private Sub tsbtnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnDelete.Click
        Dim ce As New System.ComponentModel.CancelEventArgs
        RaiseEvent BeforeDelete(Me, ce)
        If ce.Cancel Then Return
        SetDBStatus(FormDBStatus.DB_DELETE)
        Dim Current As DataRowView = TryCast(m_BindingSource.Current, DataRowView)
        If Current IsNot Nothing Then DeleteDetailRows(m_BindingSource, Current.Row)
        m_BindingSource.RemoveCurrent()
        Save()
    End Sub

    ''' <summary>Deletes the rows of InRow shown by the lists chained to InSource, deepest first.</summary>
    Private Sub DeleteDetailRows(ByVal InSource As BindingSource, ByVal InRow As DataRow)
        For Each Field As Reflection.FieldInfo In Me.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            Dim Detail As BindingSource = TryCast(Field.GetValue(Me), BindingSource)
            If Detail IsNot Nothing AndAlso Detail.DataSource Is InSource AndAlso InRow.Table.ChildRelations.Contains(Detail.DataMember) Then
                For Each ChildRow As DataRow In InRow.GetChildRows(Detail.DataMember)
                    DeleteDetailRows(Detail, ChildRow)
                    ChildRow.Delete()
                Next
            End If
        Next
    End Sub

    Private Sub tsbtnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnPrint.Click
        RaiseEvent tsbtnPrintClick(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Moves to the next record holding the text asked for in any column.</summary>
    Private Sub tsbtnFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnFind.Click
        Dim Text As String = InputBox("Find :", Me.Text)
        If Text = "" Then Return
        For i As Integer = 1 To m_BindingSource.Count
            Dim Pos As Integer = (m_BindingSource.Position + i) Mod m_BindingSource.Count
            Dim Row As DataRowView = TryCast(m_BindingSource(Pos), DataRowView)
            If Row IsNot Nothing AndAlso Row.Row.ItemArray.Any(Function(v) Convert.ToString(v).IndexOf(Text, StringComparison.OrdinalIgnoreCase) >= 0) Then
                m_BindingSource.Position = Pos
                Return
            End If
        Next
        MsgBox("Not found !")
    End Sub
#End Region

#Region "State"
    Friend Function IsEditing() As Boolean
        Return m_DBStatus = FormDBStatus.NewData OrElse m_DBStatus = FormDBStatus.EDIT OrElse m_DBStatus = FormDBStatus.DB_DELETE
    End Function

    Private Function BrowseStatus() As FormDBStatus
        If m_BindingSource Is Nothing OrElse m_BindingSource.Count = 0 Then Return FormDBStatus.NoData
        Return FormDBStatus.Browse
    End Function

    Private Sub SetDBStatus(ByVal InStatus As FormDBStatus)
        If InStatus <> m_DBStatus Then
            m_DBStatus = InStatus
            RaiseEvent DBStatusChanged(Me, EventArgs.Empty)
        End If
        CheckNvgButtons()
    End Sub

    Private Sub BindingSource_Changed(ByVal sender As Object, ByVal e As EventArgs)
        If Not IsEditing() AndAlso m_DBStatus <> BrowseStatus() Then SetDBStatus(BrowseStatus()) Else CheckNvgButtons()
    End Sub

    ''' <summary>
    ''' The key of the Validating event in Control's event list on Mono only. Mono's Binding sets
    ''' e.Cancel of Validating from its own push, which drops a cancel that the screen's handler set
    ''' before it; .NET Framework's Binding only ever sets it.
    ''' </summary>
    Private Shared ReadOnly m_MonoValidatingKey As Object = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(Control).GetField("ValidatingEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)?.GetValue(Nothing))

    ''' <summary>
    ''' On Mono, wraps each binding's Validating handler so that a cancel set before it stands, and so
    ''' that it writes nothing while the base leaves editing or cancels (m_SkipValidate): the controls
    ''' show the row as saved or restored then, and .NET Framework's Binding writes only a changed
    ''' control; Mono's, writing every control left, made the row changed as the focus left a box
    ''' that Save or Cancel greyed (Control_EnabledChanged).
    ''' </summary>
    Private Sub KeepValidatingCancel(ByVal InParent As Control)
        For Each Ctl As Control In InParent.Controls
            If Ctl.DataBindings.Count > 0 Then
                Dim Events As System.ComponentModel.EventHandlerList = CType(GetType(System.ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Ctl), System.ComponentModel.EventHandlerList)
                Dim Handlers As [Delegate] = Events(m_MonoValidatingKey)
                If Handlers IsNot Nothing Then
                    For Each Handler As System.ComponentModel.CancelEventHandler In Handlers.GetInvocationList()
                        Events.RemoveHandler(m_MonoValidatingKey, Handler)
                        If TypeOf Handler.Target Is Binding Then
                            Dim Inner As System.ComponentModel.CancelEventHandler = Handler
                            Handler = Sub(sender As Object, e As System.ComponentModel.CancelEventArgs)
                                          If m_SkipValidate > 0 Then Return
                                          Dim Cancelled As Boolean = e.Cancel
                                          Inner(sender, e)
                                          If Cancelled Then e.Cancel = True
                                      End Sub
                        End If
                        Events.AddHandler(m_MonoValidatingKey, Handler)
                    Next
                End If
            End If
            KeepValidatingCancel(Ctl)
        Next
    End Sub

    ''' <summary>
    ''' Mono: a detail list chained to another BindingSource reads its parent's current row while
    ''' the parent is still taking a new list (rows counted, no position yet) and throws. The screens
    ''' rebind their lists when SystemManager is set, so the detail lists wait (as in their
    ''' designer's initialisation) until Load, when they follow their parent's row.
    ''' </summary>
    Private Sub HoldDetailLists(ByVal InHold As Boolean)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        For Each Field As Reflection.FieldInfo In Me.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim Detail As System.ComponentModel.ISupportInitializeNotification = TryCast(Field.GetValue(Me), BindingSource)
            If Detail Is Nothing OrElse Not TypeOf CType(Detail, BindingSource).DataSource Is BindingSource OrElse Detail.IsInitialized <> InHold Then Continue For
            If InHold Then Detail.BeginInit() : Continue For
            ' While held, a list that lost its relation listed its parent's rows; the position it kept there goes as it takes its own.
            Dim Parent As System.ComponentModel.ISupportInitializeNotification = CType(CType(Detail, BindingSource).DataSource, BindingSource)
            Dim Reset As EventHandler = Sub() m_MonoListPosition.SetValue(CType(Detail, BindingSource).CurrencyManager, -1)
            If Parent.IsInitialized Then Reset(Nothing, Nothing) Else AddHandler Parent.Initialized, Reset
            Detail.EndInit()
        Next
    End Sub

    Private Shared ReadOnly m_MonoListPosition As Reflection.FieldInfo = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance))

    ''' <summary>
    ''' Mono: a control given its bindings, or a combo or list box its DataSource, before it was
    ''' placed in a container that had not yet taken the form's BindingContext (a group box, in the
    ''' designer's order) is never connected to its lists, so it shows nothing and writes nothing;
    ''' it is connected here. A combo without bindings whose list comes anew (filled, filtered) then
    ''' stands on the list's current item, as on .NET Framework; Mono's keeps its text but no item.
    ''' </summary>
    Private Sub ConnectControls(ByVal InParent As Control)
        For Each Ctl As Control In InParent.Controls
            Dim List As ListControl = TryCast(Ctl, ListControl)
            If Ctl.DataBindings.Cast(Of Binding)().Any(Function(b) b.BindingManagerBase Is Nothing) OrElse
               (List IsNot Nothing AndAlso List.DataSource IsNot Nothing AndAlso m_MonoDataManager IsNot Nothing AndAlso m_MonoDataManager.GetValue(List) Is Nothing) Then
                Ctl.BindingContext = Nothing
                Ctl.BindingContext = BindingContext
            End If
            Dim Manager As CurrencyManager = If(List Is Nothing OrElse Ctl.DataBindings.Count > 0, Nothing, CType(m_MonoDataManager.GetValue(List), CurrencyManager))
            If Manager IsNot Nothing Then AddHandler Manager.ItemChanged, Sub(sender As Object, e As ItemChangedEventArgs) If e.Index = -1 Then List.SelectedIndex = Manager.Position
            ConnectControls(Ctl)
        Next
    End Sub

    Private Shared ReadOnly m_MonoDataManager As Reflection.FieldInfo = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(ListControl).GetField("data_manager", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance))

    ''' <summary>
    ''' Mono: a change that the screen's code makes to the current row shows in the bound controls
    ''' only while Mono's list manager takes the row to be in edit; .NET Framework's always shows it.
    ''' Here it is shown, as the row ends its edit or (outside an edit) as each column is set, in
    ''' the controls that still show what the row held (m_Shown), so that what the user typed and
    ''' has not yet left stays.
    ''' </summary>
    Private Sub ShowRowChanges(ByVal InParent As Control)
        For Each Ctl As Control In InParent.Controls
            For Each Bound As Binding In Ctl.DataBindings
                Dim Manager As CurrencyManager = TryCast(Bound.BindingManagerBase, CurrencyManager)
                Dim List As System.ComponentModel.IBindingList = If(Manager Is Nothing, Nothing, TryCast(Manager.List, System.ComponentModel.IBindingList))
                If List Is Nothing OrElse Not m_ShownLists.Add(List) Then Continue For
                AddHandler List.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                                 If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemChanged OrElse e.NewIndex <> Manager.Position Then Return
                                                 For Each Other As Binding In Manager.Bindings
                                                     If Other.Control IsNot Nothing AndAlso StillShown(Other) Then Other.ReadValue()
                                                 Next
                                             End Sub
            Next
            ShowRowChanges(Ctl)
        Next
    End Sub

    Private ReadOnly m_ShownLists As New HashSet(Of Object)

    ''' <summary>What each binding last put into its control (FormatAsNet).</summary>
    Private Shared ReadOnly m_Shown As New System.Runtime.CompilerServices.ConditionalWeakTable(Of Binding, Object)

    ''' <summary>True if InBinding's control holds what the binding last put into it (m_Shown): the user changed nothing there.</summary>
    Private Shared Function StillShown(ByVal InBinding As Binding) As Boolean
        Dim Shown As Object = Nothing
        Return m_Shown.TryGetValue(InBinding, Shown) AndAlso Convert.ToString(Shown) = Convert.ToString(System.ComponentModel.TypeDescriptor.GetProperties(InBinding.Control)(InBinding.PropertyName).GetValue(InBinding.Control))
    End Function

    Private Shared Function AllGrids(ByVal InParent As Control) As IEnumerable(Of DataGridView)
        Return InParent.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is DataGridView, {CType(c, DataGridView)}, AllGrids(c)))
    End Function

#Region "Mono: combo cells of a list (DisplayMember, ValueMember)"
    ''' <summary>
    ''' Mono: a combo cell whose list shows other text than its value shows the value, and its
    ''' edit commits the text picked as the value (not an Int32; too long for a code): Mono's cell
    ''' maps neither way and its grid raises no CellParsing. Here the cell shows its list's text,
    ''' the editing combo starts on the cell's value, and the text the grid parses on commit is the
    ''' picked item's value. The grid's CellValidating handlers, this one first, are given the text
    ''' picked as e.FormattedValue, as .NET Framework's grid gives it; Mono's gives the value.
    ''' </summary>
    Private Shared Sub MapComboCells(ByVal InGrid As DataGridView)
        RemoveHandler InGrid.CellFormatting, AddressOf ComboCell_Formatting
        AddHandler InGrid.CellFormatting, AddressOf ComboCell_Formatting
        RemoveHandler InGrid.EditingControlShowing, AddressOf ComboCell_EditingControlShowing
        AddHandler InGrid.EditingControlShowing, AddressOf ComboCell_EditingControlShowing
        Dim Events As System.ComponentModel.EventHandlerList = CType(GetType(System.ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(InGrid), System.ComponentModel.EventHandlerList)
        Dim Key As Object = GetType(DataGridView).GetField("CellValidatingEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim Validating As DataGridViewCellValidatingEventHandler = AddressOf ComboCell_Validating
        Events(Key) = [Delegate].Combine(Validating, [Delegate].Remove(Events(Key), Validating))
    End Sub

    Private Shared Sub ComboCell_Validating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
        Dim Grid As DataGridView = CType(sender, DataGridView)
        If TypeOf Grid.EditingControl Is ComboBox AndAlso ListColumn(Grid, e.ColumnIndex) IsNot Nothing Then GetType(DataGridViewCellValidatingEventArgs).GetField("formattedValue", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(e, Grid.EditingControl.Text)
    End Sub

    Private Shared Function ListColumn(ByVal InGrid As DataGridView, ByVal InColumn As Integer) As DataGridViewComboBoxColumn
        Dim Column As DataGridViewComboBoxColumn = TryCast(InGrid.Columns(InColumn), DataGridViewComboBoxColumn)
        Return If(Column IsNot Nothing AndAlso Column.DataSource IsNot Nothing AndAlso Column.ValueMember <> "" AndAlso Column.DisplayMember <> "", Column, Nothing)
    End Function

    Private Shared Sub ComboCell_Formatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim Column As DataGridViewComboBoxColumn = ListColumn(CType(sender, DataGridView), e.ColumnIndex)
        If Column Is Nothing OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then Return
        Dim Items As System.ComponentModel.PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(Column.DataSource)
        For Each Item As Object In CType(ListBindingHelper.GetList(Column.DataSource), IEnumerable)
            If Equals(Items(Column.ValueMember).GetValue(Item), e.Value) Then
                e.Value = Items(Column.DisplayMember).GetValue(Item)
                e.FormattingApplied = True
                Return
            End If
        Next
    End Sub

    Private Shared Sub ComboCell_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        Dim Grid As DataGridView = CType(sender, DataGridView)
        Dim Box As ComboBox = TryCast(e.Control, ComboBox)
        If Box Is Nothing Then Return
        RemoveHandler Box.VisibleChanged, AddressOf EditingCombo_VisibleChanged
        AddHandler Box.VisibleChanged, AddressOf EditingCombo_VisibleChanged
        If ListColumn(Grid, Grid.CurrentCell.ColumnIndex) Is Nothing Then Return
        ' An empty cell starts on no item, as on .NET Framework (not on the item its list was last on:
        ' Mono's combo given -1 moves to the first item, where its list then stands; a second -1 holds).
        If Grid.CurrentCell.Value IsNot Nothing AndAlso Not IsDBNull(Grid.CurrentCell.Value) Then Box.SelectedValue = Grid.CurrentCell.Value Else Box.SelectedIndex = -1 : Box.SelectedIndex = -1
        m_ComboShownIndex = Box.SelectedIndex
        m_ComboPicked = False
        RemoveHandler Box.SelectionChangeCommitted, AddressOf EditingCombo_Picked
        AddHandler Box.SelectionChangeCommitted, AddressOf EditingCombo_Picked
        Box.FormattingEnabled = True
        RemoveHandler Box.Format, AddressOf EditingCombo_Format
        AddHandler Box.Format, AddressOf EditingCombo_Format
    End Sub

    ''' <summary>
    ''' Mono: the grid focuses its editing text box but not its editing combo, so a person's keys
    ''' reach the grid, which hands them to the combo and then acts on them too (Down moves to the
    ''' next line). Focused as on .NET Framework, the combo keeps the keys it wants (arrows) and the
    ''' grid's key preview takes the others (Tab, Return, Escape).
    ''' </summary>
    Private Shared Sub EditingCombo_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim Box As ComboBox = CType(sender, ComboBox)
        If Box.Visible Then Box.Focus()
    End Sub

    ''' <summary>The item the editing combo started on (ComboCell_EditingControlShowing).</summary>
    Private Shared m_ComboShownIndex As Integer

    ''' <summary>
    ''' An item was picked in the editing combo since its edit began, the one it started on too: by a
    ''' click in its list, or by keys (ProcessCmdKey); .NET Framework's grid counts the cell changed
    ''' then (EditUnchanged).
    ''' </summary>
    Private Shared m_ComboPicked As Boolean

    Private Shared Sub EditingCombo_Picked(ByVal sender As Object, ByVal e As EventArgs)
        m_ComboPicked = True
    End Sub

    ''' <summary>
    ''' The text the grid reads from the editing combo to commit the edit is the picked item's value;
    ''' if no other item was picked, the cell's value (which the screen may have set meanwhile, as
    ''' a Space picker does): like .NET Framework's, the edit then changes nothing.
    ''' </summary>
    Private Shared Sub EditingCombo_Format(ByVal sender As Object, ByVal e As ListControlConvertEventArgs)
        Dim Callers As String() = New Diagnostics.StackTrace().GetFrames().Select(Function(f) f.GetMethod()?.Name).ToArray()
        If Not (Callers.Contains("GetEditingControlFormattedValue") AndAlso Callers.Contains("CommitEdit")) Then Return
        Dim Box As ComboBox = CType(sender, ComboBox)
        e.Value = If(Box.SelectedIndex = m_ComboShownIndex, CType(Box, IDataGridViewEditingControl).EditingControlDataGridView.CurrentCell.Value, System.ComponentModel.TypeDescriptor.GetProperties(e.ListItem)(Box.ValueMember).GetValue(e.ListItem))
    End Sub
#End Region

    ''' <summary>On Mono, has each binding format and parse as .NET Framework's does, each combo keep its item on Escape and Return (ComboKey_KeyPress), and each control disabled with the focus give it on (Control_EnabledChanged).</summary>
    Private Shared Sub BindAsNet(ByVal InParent As Control)
        For Each Ctl As Control In InParent.Controls
            For Each Bound As Binding In Ctl.DataBindings
                RemoveHandler Bound.Parse, AddressOf ParseAsNet
                AddHandler Bound.Parse, AddressOf ParseAsNet
                RemoveHandler Bound.Format, AddressOf FormatAsNet
                AddHandler Bound.Format, AddressOf FormatAsNet
            Next
            If TypeOf Ctl Is ComboBox Then RemoveHandler Ctl.KeyPress, AddressOf ComboKey_KeyPress : AddHandler Ctl.KeyPress, AddressOf ComboKey_KeyPress
            RemoveHandler Ctl.EnabledChanged, AddressOf Control_EnabledChanged : AddHandler Ctl.EnabledChanged, AddressOf Control_EnabledChanged
            BindAsNet(Ctl)
        Next
    End Sub

    ''' <summary>
    ''' Mono: a control disabled while it has the focus (a box that Save or Cancel greys) keeps it and
    ''' takes the keys typed, which the next Save stores: Mono moves the focus only among the control's
    ''' own children. .NET Framework's moves it to the next control of its container (SelectNextControl),
    ''' and a disabled control takes no keys; so it moves here.
    ''' </summary>
    Private Shared Sub Control_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim Ctl As Control = CType(sender, Control)
        If Not Ctl.Enabled AndAlso Ctl.ContainsFocus Then CType(Ctl.Parent.GetContainerControl(), Control).SelectNextControl(Ctl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' Mono: a combo hands the character of Escape or Return (its list dropped down or not) to its
    ''' text box, which takes any character as typed text and so drops the combo's item (SelectedIndex
    ''' -1, without SelectedIndexChanged) while its text stays; the binding then writes no value.
    ''' .NET Framework's combo keeps its item; handled here, the character goes no further. Forms
    ''' that are no StdDBForm (the POS terminal's) hook it on their combos themselves.
    ''' </summary>
    Public Shared Sub ComboKey_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Escape) OrElse e.KeyChar = ChrW(Keys.Return) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Mono: what .NET Framework's Binding does before it writes a control's value to the row and
    ''' Mono's does not: a row of the table enters edit (the value stays proposed until EndEdit, so
    ''' checks on the table see its rows as they were), an empty text is DBNull in a column of a
    ''' value type, and a CheckState is a Boolean (DBNull when indeterminate). .NET Framework's
    ''' Binding writes only a control changed since it showed the row (m_Shown); Mono's writes every
    ''' control left, into a row whose edit Mono's list manager began as it took its rows, and a row
    ''' in edit shows its lines' old totals (General Journal, Vendor Invoice: a line changed in Edit).
    ''' An unchanged control's row so enters no edit, and the edit begun for it ends, the list
    ''' manager's own too: one that takes its row to be in edit shows each change of the row in every
    ''' control, so each unchanged control then written, committed at once, put the row back over a
    ''' box typed but not yet written (Salesman, a newly opened window: Job Title typed and saved).
    ''' </summary>
    Private Shared Sub ParseAsNet(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim Manager As BindingManagerBase = CType(sender, Binding).BindingManagerBase
        Dim Row As DataRowView = If(Manager IsNot Nothing AndAlso Manager.Count > 0, TryCast(Manager.Current, DataRowView), Nothing)
        If Row IsNot Nothing AndAlso Not Row.IsNew Then
            If Not StillShown(CType(sender, Binding)) Then Row.BeginEdit() Else If Not Row.Row.HasVersion(DataRowVersion.Proposed) Then Manager.EndCurrentEdit()
        End If
        If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" AndAlso e.DesiredType.IsValueType Then e.Value = DBNull.Value
        If TypeOf e.Value Is CheckState AndAlso e.DesiredType Is GetType(Boolean) Then e.Value = If(CType(e.Value, CheckState) = CheckState.Indeterminate, CObj(DBNull.Value), CType(e.Value, CheckState) = CheckState.Checked)
    End Sub

    ''' <summary>
    ''' Mono: a Boolean shown as a CheckState, as .NET Framework's Binding shows it (DBNull
    ''' indeterminate), and a list's SelectedValue given DBNull shows no item (Mono's moves to the
    ''' item its list stands on; a second -1 holds). What the binding shows is kept for ShowRowChanges
    ''' and ParseAsNet.
    ''' </summary>
    Private Shared Sub FormatAsNet(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.DesiredType Is GetType(CheckState) AndAlso (TypeOf e.Value Is Boolean OrElse IsDBNull(e.Value)) Then e.Value = If(IsDBNull(e.Value), CheckState.Indeterminate, If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked))
        Dim List As ListControl = TryCast(CType(sender, Binding).Control, ListControl)
        If List IsNot Nothing AndAlso IsDBNull(e.Value) AndAlso CType(sender, Binding).PropertyName = "SelectedValue" Then List.SelectedIndex = -1 : List.SelectedIndex = -1
        m_Shown.Remove(CType(sender, Binding))
        m_Shown.Add(CType(sender, Binding), e.Value)
    End Sub

    ''' <summary>
    ''' Mono: a BindingSource given a DataMember and then a DataSet type (GetType), or a parent list
    ''' still initialising, by its designer forgets the DataMember: it then lists the dataset's
    ''' tables, or its parent's rows, instead of the table's or relation's rows. The designer named it
    ''' after the table (MSTVENDORBindingSource and MSTTAXBindingSource1 for MST_TAX,
    ''' TRN_APINVDBindingSource for the relation to TRN_APINVD), which gives the DataMember back.
    ''' </summary>
    Private Sub RestoreDataMembers(Optional ByVal sender As Object = Nothing, Optional ByVal e As EventArgs = Nothing)
        Dim Restored As Boolean = True
        While Restored
            Restored = False
            For Each Field As Reflection.FieldInfo In Me.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Dim List As BindingSource = TryCast(Field.GetValue(Me), BindingSource)
                If List Is Nothing OrElse List.DataMember <> "" Then Continue For
                Dim Name As String = System.Text.RegularExpressions.Regex.Replace(Field.Name, "BindingSource\d*$", "").Replace("_", "")
                Dim Members As New List(Of String)
                If TypeOf List.DataSource Is DataSet Then
                    Members.AddRange(From t As DataTable In CType(List.DataSource, DataSet).Tables Where String.Equals(t.TableName.Replace("_", ""), Name, StringComparison.OrdinalIgnoreCase) Select t.TableName)
                ElseIf TypeOf List.DataSource Is BindingSource AndAlso TypeOf CType(List.DataSource, BindingSource).List Is DataView Then
                    Members.AddRange(From r As DataRelation In CType(CType(List.DataSource, BindingSource).List, DataView).Table.ChildRelations Where String.Equals(r.ChildTable.TableName.Replace("_", ""), Name, StringComparison.OrdinalIgnoreCase) Select r.RelationName)
                End If
                If Members.Count = 1 Then
                    List.DataMember = Members(0)
                    If List.DataMember <> "" Then Restored = True
                    ' Mono: a grid maps its columns to its list's fields only as it is bound; it is bound again.
                    For Each Grid As DataGridView In AllGrids(Me).Where(Function(g) g.DataSource Is List)
                        m_MonoReBind?.Invoke(Grid, Nothing)
                    Next
                End If
            Next
        End While
    End Sub

    ''' <summary>
    ''' Mono: a detail list whose parent list has no row yet forgets its DataMember again (a new
    ''' document's first rule, then its tiers); when a row comes into a parent list, it is given back.
    ''' </summary>
    Private Sub WatchDetailParents()
        For Each Field As Reflection.FieldInfo In Me.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim Detail As BindingSource = TryCast(Field.GetValue(Me), BindingSource)
            Dim Parent As BindingSource = TryCast(Detail?.DataSource, BindingSource)
            If Parent Is Nothing Then Continue For
            RemoveHandler Parent.ListChanged, AddressOf DetailParent_ListChanged
            AddHandler Parent.ListChanged, AddressOf DetailParent_ListChanged
            RemoveHandler Detail.ListChanged, AddressOf Detail_ListChanged
            AddHandler Detail.ListChanged, AddressOf Detail_ListChanged
            RemoveHandler Detail.AddingNew, AddressOf Detail_AddingNew
            AddHandler Detail.AddingNew, AddressOf Detail_AddingNew
            ' Mono: a grid given the lines of its parent's new row (or of its parent's new list) keeps
            ' the line its list stood on, which those lines may not have, and throws; out of New and
            ' Edit, the list is first put on its first line. A parent list given other lines (its own
            ' parent moved) still stands where it stood, maybe past them, and its detail reading its
            ' line there throws; it is put on its first line first.
            If m_MonoNewRowEditing IsNot Nothing AndAlso m_FirstLineLists.Add(Detail) Then
                Dim ToFirstLine As EventHandler = Sub(sender As Object, e As EventArgs)
                                                      If Parent.Count > 0 AndAlso (Parent.CurrencyManager.Position < 0 OrElse Parent.CurrencyManager.Position >= Parent.Count) Then m_MonoListPosition.SetValue(Parent.CurrencyManager, 0)
                                                      If Detail.Count > 0 AndAlso Not IsEditing() Then Detail.Position = 0
                                                  End Sub
                For Each Handlers As Reflection.FieldInfo In {GetType(BindingManagerBase).GetField("onCurrentChangedHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance),
                                                              GetType(CurrencyManager).GetField("MetaDataChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)}
                    Handlers.SetValue(Parent.CurrencyManager, [Delegate].Combine(ToFirstLine, CType(Handlers.GetValue(Parent.CurrencyManager), [Delegate])))
                Next
                ' Mono: a detail list also takes its lines again when a value of its parent's row changes
                ' (a total of the lines), which throws under a grid ending the edit of a line; it takes
                ' them when its parent stands on another row.
                Dim ItemChanged As Reflection.FieldInfo = GetType(BindingManagerBase).GetField("onCurrentItemChangedHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim ParentRow As Func(Of DataRow) = Function() If(Parent.Position >= 0 AndAlso Parent.Position < Parent.Count, TryCast(Parent(Parent.Position), DataRowView)?.Row, Nothing)
                Dim Listed As DataRow = ParentRow()
                Dim OnlyOtherRow As Func(Of [Delegate], [Delegate]) =
                    Function(Inner) If(Inner.Target IsNot Detail, Inner, New EventHandler(
                        Sub(sender As Object, e As EventArgs)
                            If ParentRow() IsNot Nothing AndAlso ParentRow() Is Listed Then Return
                            Listed = ParentRow()
                            CType(Inner, EventHandler)(sender, e)
                        End Sub))
                Dim Handled As [Delegate] = CType(ItemChanged.GetValue(Parent.CurrencyManager), [Delegate])
                If Handled IsNot Nothing Then ItemChanged.SetValue(Parent.CurrencyManager, [Delegate].Combine(Handled.GetInvocationList().Select(OnlyOtherRow).ToArray()))
            End If
        Next
        For Each Grid As DataGridView In AllGrids(Me)
            RemoveHandler Grid.RowsRemoved, AddressOf Grid_RowsRemoved
            AddHandler Grid.RowsRemoved, AddressOf Grid_RowsRemoved
            RemoveHandler Grid.UserAddedRow, AddressOf Grid_UserAddedRow
            AddHandler Grid.UserAddedRow, AddressOf Grid_UserAddedRow
            RemoveHandler Grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler Grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
            RemoveHandler Grid.CellValueChanged, AddressOf Grid_CellValueChanged
            AddHandler Grid.CellValueChanged, AddressOf Grid_CellValueChanged
            RemoveHandler Grid.MouseDown, AddressOf Grid_MouseDown
            AddHandler Grid.MouseDown, AddressOf Grid_MouseDown
            RemoveHandler Grid.RowLeave, AddressOf Grid_RowLeave
            AddHandler Grid.RowLeave, AddressOf Grid_RowLeave
            RemoveHandler Grid.RowEnter, AddressOf Grid_RowEnter
            AddHandler Grid.RowEnter, AddressOf Grid_RowEnter
            RemoveHandler Grid.Leave, AddressOf Grid_Leave
            AddHandler Grid.Leave, AddressOf Grid_Leave
            RemoveHandler Grid.KeyDown, AddressOf Grid_KeyDown
            AddHandler Grid.KeyDown, AddressOf Grid_KeyDown
            RemoveHandler Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
        Next
    End Sub

    Private ReadOnly m_FirstLineLists As New HashSet(Of BindingSource)

    ''' <summary>The line a screen's AddingNew handler made for a grid's new-row line (Detail_AddingNew).</summary>
    Private m_GridRow As DataRow

    ''' <summary>
    ''' Mono: a grid's new-row line asks its list for a new row, and Mono's BindingSource refuses the
    ''' row the screen's AddingNew handler has put in the table and hands back. The row stays, and
    ''' the list's own new row, made instead, is dropped once the grid has the line (Grid_UserAddedRow).
    ''' </summary>
    Private Sub Detail_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs)
        Dim Row As DataRow = If(TryCast(e.NewObject, DataRow), TryCast(e.NewObject, DataRowView)?.Row)
        If Row Is Nothing OrElse Row.RowState <> DataRowState.Added OrElse Not InUserAddedRow() Then Return
        m_GridRow = Row
        e.NewObject = Nothing
    End Sub

    Private Shared ReadOnly m_MonoNewRowEditing As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ''' <summary>Mono: binds a grid again, so that it maps its columns to its list's fields (RestoreDataMembers, Detail_ListChanged).</summary>
    Private Shared ReadOnly m_MonoReBind As Reflection.MethodInfo = GetType(DataGridView).GetMethod("ReBind", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Private Shared Function InUserAddedRow() As Boolean
        Return InGridMethod("OnUserAddedRow")
    End Function

    Private Shared Function InGridMethod(ByVal InName As String) As Boolean
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(f) f.GetMethod()?.DeclaringType Is GetType(DataGridView) AndAlso f.GetMethod().Name = InName)
    End Function

    ''' <summary>
    ''' Mono: a grid adding the line for its new-row line first removes that line, which, holding the
    ''' current cell, ends the adding; the list's move to the line would then ask for another line.
    ''' A grid whose current line its list removed (Delete on its row header, a screen's Delete key)
    ''' moved, before it dropped the line, to the line under it and put its list there by that line's
    ''' old index, one line too far in the list that no longer has the removed line; its current cell
    ''' address stayed at that old index. .NET Framework's grid and its list stand on the same line,
    ''' the one that took the removed line's place: the list is put on the grid's line, and the
    ''' address follows.
    ''' </summary>
    Private Sub Grid_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs)
        If m_MonoNewRowEditing IsNot Nothing AndAlso InUserAddedRow() Then m_MonoNewRowEditing.SetValue(sender, True) : m_ClearedGrids.Add(CType(sender, DataGridView))
        Dim Grid As DataGridView = CType(sender, DataGridView)
        Dim Lines As BindingSource = TryCast(Grid.DataSource, BindingSource)
        If Lines Is Nothing OrElse Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex = Grid.CurrentCellAddress.Y OrElse Grid.CurrentCell.RowIndex >= Lines.Count Then Return
        Lines.Position = Grid.CurrentCell.RowIndex
        Grid.CurrentCell = Grid.CurrentCell
    End Sub

    ''' <summary>The grids that lost their lines while a grid added a line (Grid_RowsRemoved).</summary>
    Private ReadOnly m_ClearedGrids As New HashSet(Of DataGridView)

    ''' <summary>
    ''' Mono: another grid, whose lines went as its list followed the added line, is given its
    ''' new-row line back (taken for an adding grid, it would show none).
    ''' </summary>
    Private Sub GiveBackNewRowLines(ByVal InAdding As DataGridView)
        m_ClearedGrids.Remove(InAdding)
        For Each Other As DataGridView In m_ClearedGrids
            GiveBackNewRowLine(Other)
        Next
        m_ClearedGrids.Clear()
    End Sub

    ''' <summary>Mono: gives InGrid its new-row line back (GiveBackNewRowLines, ProcessCmdKey).</summary>
    Private Shared Sub GiveBackNewRowLine(ByVal InGrid As DataGridView)
        m_MonoNewRowEditing.SetValue(InGrid, False)
        If InGrid.AllowUserToAddRows Then InGrid.AllowUserToAddRows = False : InGrid.AllowUserToAddRows = True
    End Sub

    ''' <summary>
    ''' Mono: the line added, the list's own new row is dropped (with the new-row line off, so that
    ''' the grid does not take the drop for leaving its new-row line) and the list moved to the line;
    ''' the grid, which then shows no new-row line and takes the line for it (leaving a cell of it
    ''' would add another line), is given its new-row line back.
    ''' </summary>
    Private Sub Grid_UserAddedRow(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
        Dim Grid As DataGridView = CType(sender, DataGridView)
        Dim Lines As BindingSource = TryCast(Grid.DataSource, BindingSource)
        If m_MonoNewRowEditing Is Nothing OrElse Lines Is Nothing Then Return
        If m_GridRow Is Nothing Then
            ' The list's own new row (no AddingNew handler of the screen) is the line (OwnLine).
            Dim Own As DataRowView = If(Lines.Count = 0, Nothing, TryCast(Lines(Lines.Count - 1), DataRowView))
            If Own Is Nothing OrElse Not Own.IsNew Then Return
            m_MonoNewRowEditing.SetValue(Grid, False)
            Grid.AllowUserToAddRows = False
            m_OwnLines.Add(Own.Row)
            m_UntypedLine = Own.Row
            Return
        End If
        Grid.AllowUserToAddRows = False
        Lines.CancelEdit()
        ' A grid clearing its lines for a reset of its list passes its new-row line: no line is kept.
        If InGridMethod("ResetRows") Then m_GridRow.Table.Rows.Remove(m_GridRow)
        Lines.Position = Enumerable.Range(0, Lines.Count).FirstOrDefault(Function(i) CType(Lines(i), DataRowView).Row Is m_GridRow)
        m_MonoNewRowEditing.SetValue(Grid, False)
        Grid.AllowUserToAddRows = True
        ' Moved by keys from an untyped line, the grid leaves it: both lines go, as Escape (Grid_KeyDown).
        If m_UntypedLine IsNot Nothing AndAlso m_UntypedLine.Table Is m_GridRow.Table AndAlso Not InGridMethod("OnMouseDown") Then
            Dim Untyped As DataRow() = {m_UntypedLine, m_GridRow}
            BeginInvoke(New MethodInvoker(Sub() DropAddedLines(Untyped)))
        End If
        m_UntypedLine = m_GridRow
        RemoveHandler m_GridRow.Table.ColumnChanged, AddressOf UntypedLine_ColumnChanged
        AddHandler m_GridRow.Table.ColumnChanged, AddressOf UntypedLine_ColumnChanged
        m_NewLine = m_GridRow
        m_GridRow = Nothing
        GiveBackNewRowLines(Grid)
    End Sub

    ''' <summary>
    ''' Mono: the line a grid's new-row line added as it was entered (or a list's own line), until a
    ''' value is typed into it (Grid_CellValueChanged; a drop-down opened and left without a pick
    ''' types nothing) or the screen writes one (UntypedLine_ColumnChanged). .NET Framework's grid
    ''' drops it when it is left untyped: so do Escape (Grid_KeyDown),
    ''' the grid moving to another line (Grid_RowEnter; to its new-row line by keys, Grid_UserAddedRow)
    ''' and Save (StdDBForm.Save). Mono's new-row line under it, clicked, leaves it standing as it came.
    ''' </summary>
    Private m_UntypedLine As DataRow

    ''' <summary>Removes the lines if untyped still, with the new-row lines off meanwhile, else a grid moved to it would add the line again.</summary>
    Private Sub DropAddedLines(ByVal ParamArray InLines() As DataRow)
        If m_UntypedLine Is Nothing OrElse Not InLines.Contains(m_UntypedLine) Then Return
        m_UntypedLine = Nothing
        Dim Added As DataRow() = InLines.Where(Function(r) r IsNot Nothing AndAlso r.RowState = DataRowState.Added).ToArray()
        If Added.Length = 0 Then Return
        WithoutNewRowLines(AllGrids(Me), Sub() Array.ForEach(Added, Sub(r) r.Table.Rows.Remove(r)))
    End Sub

    ''' <summary>Runs InAction with the new-row lines of InGrids off (those that have one), then gives them back.</summary>
    Private Shared Sub WithoutNewRowLines(ByVal InGrids As IEnumerable(Of DataGridView), ByVal InAction As Action)
        Dim Grids As DataGridView() = InGrids.Where(Function(g) g.AllowUserToAddRows).ToArray()
        Array.ForEach(Grids, Sub(g) g.AllowUserToAddRows = False)
        InAction()
        Array.ForEach(Grids, Sub(g) g.AllowUserToAddRows = True)
    End Sub

    ''' <summary>The line a grid's new-row line added (m_UntypedLine), typed or not, until the grid stands on another line (Grid_RowEnter).</summary>
    Private m_NewLine As DataRow

    ''' <summary>
    ''' Escape on a grid not editing a cell drops the line its new-row line added, typed or not, while
    ''' the grid has not left it, as .NET Framework's grid cancels its new line.
    ''' </summary>
    Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim Grid As DataGridView = CType(sender, DataGridView)
        Dim Line As DataRowView = TryCast(Grid.CurrentRow?.DataBoundItem, DataRowView)
        If Line Is Nothing OrElse Grid.IsCurrentCellInEditMode Then Return
        ' Mono: its own line, deleted by its row header and Delete, would leave a blank line standing.
        If e.KeyCode = Keys.Delete AndAlso Grid.CurrentRow.Selected AndAlso Line.Row Is OwnLine(Grid)?.Row Then DropUntypedLine(Grid, True) : e.Handled = True
        ' Mono: deleting its current line, the grid first moves to the line under it: from its last
        ' line to its new-row line, where it adds a line; .NET Framework's stands on the line above.
        ' The grid deletes here (DeleteSelectedLines), its new-row line off, so that its last line has no line under it.
        If e.KeyCode = Keys.Delete AndAlso Grid.CurrentRow.Selected AndAlso Grid.AllowUserToDeleteRows AndAlso Line.Row IsNot OwnLine(Grid)?.Row Then DeleteSelectedLines(Grid, e.KeyData)
        If e.KeyCode <> Keys.Escape Then Return
        If Line.Row Is m_NewLine Then m_UntypedLine = m_NewLine
        If Line.Row Is m_UntypedLine Then DropAddedLines(m_UntypedLine)
        If Line.Row Is OwnLine(Grid)?.Row Then DropUntypedLine(Grid, True)
    End Sub

    ''' <summary>Mono: DataGridView's ProcessDeleteKey, the grid's Delete (DeleteSelectedLines).</summary>
    Private Shared ReadOnly m_MonoDeleteKey As Reflection.MethodInfo = GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ''' <summary>Mono: DataGridView's OnUserDeletingRow and OnUserDeletedRow, which its ProcessDeleteKey does not call (DeleteSelectedLines).</summary>
    Private Shared ReadOnly m_MonoUserDeleting As Reflection.MethodInfo() = {"OnUserDeletingRow", "OnUserDeletedRow"}.Select(Function(n) GetType(DataGridView).GetMethod(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)).ToArray()

    ''' <summary>
    ''' Mono: the grid's Delete removes its selected lines unasked, and again those still selected
    ''' after KeyDown; .NET Framework's raises UserDeletingRow for each, removes none whose event
    ''' is cancelled, and raises UserDeletedRow for each removed (Financial Report Template: a line
    ''' a total adds into; Distribution Order: a target in Edit). So it does here (Grid_KeyDown), the
    ''' lines refused unselected until the key is done, its new-row line off as it removes the others.
    ''' </summary>
    Private Sub DeleteSelectedLines(ByVal InGrid As DataGridView, ByVal InKey As Keys)
        Dim Asked As DataGridViewRowCancelEventArgs() = InGrid.SelectedRows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) New DataGridViewRowCancelEventArgs(r)).ToArray()
        For Each Deleting As DataGridViewRowCancelEventArgs In Asked
            m_MonoUserDeleting(0).Invoke(InGrid, {Deleting})
            Deleting.Row.Selected = Not Deleting.Cancel
        Next
        WithoutNewRowLines({InGrid}, Sub() m_MonoDeleteKey.Invoke(InGrid, {InKey}))
        Dim Refused As DataGridViewRow() = Asked.Where(Function(a) a.Cancel).Select(Function(a) a.Row).ToArray()
        If Refused.Length > 0 Then BeginInvoke(New MethodInvoker(Sub() Array.ForEach(Refused, Sub(r) r.Selected = True)))
        Array.ForEach(Asked.Where(Function(a) Not a.Cancel).ToArray(), Sub(a) m_MonoUserDeleting(1).Invoke(InGrid, {New DataGridViewRowEventArgs(a.Row)}))
    End Sub

    ''' <summary>
    ''' Mono: a cell's edit goes straight into its line, which a sorted list moves at once, under
    ''' the grid still editing it. As .NET Framework's grid, the line is kept in edit until the grid
    ''' leaves it (Grid_RowLeave).
    ''' </summary>
    Private Sub Grid_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
        If OwnLine(CType(sender, DataGridView)) IsNot Nothing Then CType(sender, DataGridView).AllowUserToAddRows = True
        Dim Line As DataRowView = TryCast(CType(sender, DataGridView).Rows(e.RowIndex).DataBoundItem, DataRowView)
        If TryCast(CType(sender, DataGridView).DataSource, BindingSource)?.IsSorted AndAlso Line IsNot Nothing AndAlso Not Line.IsNew Then Line.BeginEdit()
    End Sub

    ''' <summary>A value typed into the untyped line (m_UntypedLine) makes it a typed line.</summary>
    Private Sub Grid_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim Line As DataRowView = If(e.RowIndex < 0, Nothing, TryCast(CType(sender, DataGridView).Rows(e.RowIndex).DataBoundItem, DataRowView))
        If Line IsNot Nothing AndAlso Line.Row Is m_UntypedLine Then m_UntypedLine = Nothing
    End Sub

    ''' <summary>
    ''' A value the screen writes into the untyped line itself (a Space picker: no cell value
    ''' changes) makes it a typed line, as .NET Framework's grid keeps it. What the grid writes as it
    ''' commits or validates a cell counts only by Grid_CellValueChanged: Mono's writes a cell's
    ''' value unchanged too.
    ''' </summary>
    Private Sub UntypedLine_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        If e.Row Is m_UntypedLine AndAlso Not {"CommitEdit", "OnCellValidating"}.Any(AddressOf InGridMethod) Then m_UntypedLine = Nothing
    End Sub

    ''' <summary>
    ''' The line of a sorted list in edit that a grid leaves (Grid_RowLeave): its list moves it as
    ''' the grid moves, which Mono's grid, told of it then, fails; the list holds its events until
    ''' the grid stands on its next cell (ReleaseSortedLine).
    ''' </summary>
    Private m_SortedLine As DataRowView

    ''' <summary>
    ''' Mono: a list without an AddingNew handler of the screen makes its own new row as its grid's
    ''' new-row line is entered; Mono's grid keeps it as that line, and drops it, or fails, as the
    ''' line is left. Here it is a line (Grid_UserAddedRow), with the grid's new-row line off until a
    ''' cell of it is edited. Typed, it is added to its table as the grid leaves it, as .NET
    ''' Framework's grid adds it (with its list's events held: Mono's grid would show it twice);
    ''' left untyped, it is dropped, as there, once the grid stands on another line (Grid_RowEnter),
    ''' or is left, or the screen saved.
    ''' </summary>
    Private ReadOnly m_OwnLines As New HashSet(Of DataRow)

    ''' <summary>The list's own new row of InGrid's new-row line, not yet added to its table; else Nothing.</summary>
    Private Function OwnLine(ByVal InGrid As DataGridView) As DataRowView
        Dim Lines As BindingSource = TryCast(InGrid.DataSource, BindingSource)
        Dim Last As DataRowView = If(Lines Is Nothing OrElse Lines.Count = 0, Nothing, TryCast(Lines(Lines.Count - 1), DataRowView))
        Return If(Last IsNot Nothing AndAlso Last.IsNew AndAlso m_OwnLines.Contains(Last.Row), Last, Nothing)
    End Function

    Private Sub Grid_RowLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim Grid As DataGridView = CType(sender, DataGridView)
        Dim Lines As BindingSource = TryCast(Grid.DataSource, BindingSource)
        Dim Left As DataRowView = If(Lines.IsSorted AndAlso e.RowIndex < Lines.Count AndAlso m_SortedLine Is Nothing, TryCast(Lines(e.RowIndex), DataRowView), Nothing)
        If Left IsNot Nothing AndAlso Left.IsEdit AndAlso Not Left.IsNew Then
            m_SortedLine = Left
            Lines.RaiseListChangedEvents = False
            BeginInvoke(New MethodInvoker(Sub() ReleaseSortedLine(Grid, False)))
        End If
        If OwnLine(Grid) IsNot Nothing AndAlso Not Grid.AllowUserToAddRows AndAlso Lines.Position = Lines.Count - 1 AndAlso Not CBool(m_MonoNewRowEditing.GetValue(Grid)) Then
            ' Untyped: off its position, the list moved to another line does not add it.
            m_MonoListPosition.SetValue(Lines.CurrencyManager, -1)
        ElseIf e.RowIndex < Lines.Count Then
            ' A line of the list: Mono's grid also leaves its new-row line as it adds a line there.
            Try
                AddOwnLine(Grid)
            Catch ex As DataException
                ' Refused (no screen, a screen twice): the list keeps the line unchanged as the grid
                ' moves; Mono's grid leaves the line at each cell, so once it is on another line, the
                ' message and the grid back on the line, as .NET Framework's grid keeps it.
                m_MonoListPosition.SetValue(Lines.CurrencyManager, -1)
                BeginInvoke(New MethodInvoker(Sub()
                                                  If Grid.CurrentCellAddress.Y = e.RowIndex Then Return
                                                  MsgBox(ex.Message)
                                                  Grid.CurrentCell = Grid(e.ColumnIndex, e.RowIndex)
                                              End Sub))
            End Try
        End If
    End Sub

    ''' <summary>Adds InGrid's own line, typed and current, to its table.</summary>
    Private Sub AddOwnLine(ByVal InGrid As DataGridView)
        Dim Lines As BindingSource = TryCast(InGrid.DataSource, BindingSource)
        Dim Line As DataRowView = OwnLine(InGrid)
        If Line Is Nothing OrElse Not InGrid.AllowUserToAddRows OrElse Lines.Position <> Lines.Count - 1 OrElse CBool(m_MonoNewRowEditing.GetValue(InGrid)) Then Return
        Lines.RaiseListChangedEvents = False
        Try
            Lines.EndEdit()
        Finally
            Lines.RaiseListChangedEvents = True
        End Try
        m_OwnLines.Remove(Line.Row)
    End Sub

    Private Sub Grid_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        If e.RowIndex <> CType(sender, DataGridView).Rows.Count - 1 Then DropUntypedLine(CType(sender, DataGridView))
        Dim Line As DataRowView = TryCast(CType(sender, DataGridView).Rows(e.RowIndex).DataBoundItem, DataRowView)
        If Line IsNot Nothing AndAlso Line.Row IsNot m_NewLine AndAlso Not InUserAddedRow() Then m_NewLine = Nothing
        If m_UntypedLine IsNot Nothing AndAlso Line IsNot Nothing AndAlso Line.Row IsNot m_UntypedLine AndAlso Line.Row.Table Is m_UntypedLine.Table AndAlso Not InUserAddedRow() Then
            Dim Left As DataRow = m_UntypedLine
            BeginInvoke(New MethodInvoker(Sub() DropAddedLines(Left)))
        End If
    End Sub

    Private Sub Grid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
        ReleaseSortedLine(CType(sender, DataGridView), True)
    End Sub

    ''' <summary>
    ''' The list of the line a grid left (m_SortedLine) raises its events again, the grid showing
    ''' the lines as they now stand. With InEndEdit, the grid on another line, the line ends its
    ''' edit, if its list did not as the grid moved; else (a move that failed) it stays in edit.
    ''' </summary>
    Private Sub ReleaseSortedLine(ByVal InGrid As DataGridView, ByVal InEndEdit As Boolean)
        Dim Lines As BindingSource = TryCast(InGrid.DataSource, BindingSource)
        If m_SortedLine Is Nothing OrElse Lines Is Nothing OrElse Lines.List IsNot m_SortedLine.DataView Then Return
        If InEndEdit AndAlso InGrid.CurrentRow IsNot Nothing AndAlso InGrid.CurrentRow.DataBoundItem IsNot m_SortedLine Then m_SortedLine.EndEdit()
        m_SortedLine = Nothing
        Lines.RaiseListChangedEvents = True
        InGrid.Invalidate()
    End Sub

    Private Sub Grid_Leave(ByVal sender As Object, ByVal e As EventArgs)
        DropUntypedLine(CType(sender, DataGridView))
    End Sub

    Private Sub DropUntypedLine(ByVal InGrid As DataGridView, Optional ByVal InTyped As Boolean = False)
        Dim Line As DataRowView = OwnLine(InGrid)
        If Line Is Nothing OrElse (InGrid.AllowUserToAddRows AndAlso Not InTyped) Then Return
        If InGrid.AllowUserToAddRows Then m_MonoNewRowEditing.SetValue(InGrid, False) : InGrid.AllowUserToAddRows = False
        m_OwnLines.Remove(Line.Row)
        Line.CancelEdit()
        InGrid.AllowUserToAddRows = True
    End Sub

    ''' <summary>
    ''' Mono: a key the grid takes (Tab, Return) raises the list's refusal of the line it commits (or
    ''' of its own line, as the grid adds a line after it) out of the grid's key handling, which no
    ''' handler reaches (the program ends). .NET Framework's grid reports it (DataError) and keeps
    ''' the line; so the key goes to the grid here, as Mono's message loop would hand it, and a
    ''' refusal leaves the message and the grid on the line, with its new-row line. Return and Escape
    ''' on a combo cell's open drop-down close the list with the pick and go no further, as .NET
    ''' Framework's combo takes them as input keys while dropped down; Mono's does not, and the grid
    ''' took them as its dialog keys (Return: to the next line, from the last one a line added).
    ''' Tab, Shift+Tab and Return on a cell not in edit, or in an edit that changed nothing, first
    ''' validate it (CellValidated); such an edit they then end uncommitted, refused or not (EditUnchanged).
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If MyBase.ProcessCmdKey(msg, keyData) Then Return True
        Dim Target As Control = Control.FromHandle(msg.HWnd)
        Dim Grid As DataGridView = If(m_MonoValidatingKey Is Nothing OrElse Target Is Nothing, Nothing, AllGrids(Me).FirstOrDefault(Function(g) g Is Target OrElse g.Contains(Target)))
        ' A key that picks an item in a combo cell's list (an arrow, Home, End, a page, a letter or
        ' digit, Return on the open list) picks it even if it is the item shown (m_ComboPicked).
        Dim Code As Keys = keyData And Keys.KeyCode
        If Grid IsNot Nothing AndAlso TypeOf Target Is ComboBox AndAlso (keyData And Keys.Alt) = 0 AndAlso ({Keys.Up, Keys.Down, Keys.Home, Keys.End, Keys.PageUp, Keys.PageDown}.Contains(Code) OrElse (Code >= Keys.A AndAlso Code <= Keys.Z) OrElse (Code >= Keys.D0 AndAlso Code <= Keys.D9) OrElse (keyData = Keys.Enter AndAlso CType(Target, ComboBox).DroppedDown)) Then m_ComboPicked = True
        If Grid IsNot Nothing AndAlso {Keys.Enter, Keys.Escape}.Contains(keyData) AndAlso If(TryCast(Target, ComboBox)?.DroppedDown, False) Then CType(Target, ComboBox).DroppedDown = False : Return True
        If Grid IsNot Nothing AndAlso keyData = Keys.Escape AndAlso Target IsNot Grid Then BeginInvoke(New MethodInvoker(Sub() EndedByEscape(Grid)))
        If Grid Is Nothing OrElse Not {Keys.Tab, Keys.Enter}.Contains(keyData And Keys.KeyCode) Then Return False
        Dim Valid As Boolean = CellValidated(Grid)
        If Target IsNot Grid AndAlso EndUnchangedEdit(Grid) Then Target = Grid
        If Not Valid Then Return True
        Dim Input As Boolean = CBool(m_MonoKeys(0).Invoke(Target, {keyData}))
        If Input AndAlso Target IsNot Grid Then Return False
        Dim Column As Integer = Grid.CurrentCellAddress.X
        Try
            ' A key the grid takes as input (Return on a cell not in edit) is its key message.
            If Input Then m_MonoKeys(2).Invoke(Grid, {msg}) : Return True
            Return CBool(m_MonoKeys(1).Invoke(Target, {keyData}))
        Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is DataException
            GiveBackNewRowLine(Grid)
            Dim Line As Integer = If(TryCast(Grid.DataSource, BindingSource)?.Position, -1)
            If Line >= 0 AndAlso Grid.CurrentCellAddress.Y <> Line Then Grid.CurrentCell = Grid(Math.Max(Column, 0), Line)
            MsgBox(ex.InnerException.Message)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Mono: Escape ending a cell's edit leaves the grid without the focus, which .NET Framework's
    ''' grid keeps (a further Escape drops its new line, Grid_KeyDown). Its own line, untyped still,
    ''' is untyped again, without a new-row line under it (Grid_CellBeginEdit put it there), also
    ''' as an edit that changed nothing ends (EditUnchanged).
    ''' </summary>
    Private Sub EndedByEscape(ByVal InGrid As DataGridView, Optional ByVal InFocus As Boolean = True)
        If InGrid.IsCurrentCellInEditMode Then Return
        If InFocus Then InGrid.Focus()
        If OwnLine(InGrid) Is Nothing OrElse OwnLine(InGrid).Row IsNot m_UntypedLine OrElse Not InGrid.AllowUserToAddRows Then Return
        m_MonoNewRowEditing.SetValue(InGrid, False)
        InGrid.AllowUserToAddRows = False
    End Sub

    ''' <summary>
    ''' Mono: the grid commits the edit a click, Tab, Return, Save or the focus leaving it ends, changed
    ''' or not: it parses the cell's text back (a print order shown 9,999: '9,999 is not a valid value
    ''' for Int32.'; an empty combo cell's: ' is not a valid value for Int32.') and its CellValueChanged
    ''' makes an untouched new line a typed one. .NET Framework's commits only a changed edit (IsCurrentCellDirty):
    ''' text typed into the editing box, or an item picked in the list, the one shown too. True if
    ''' InGrid's edit changed nothing; a click, Tab, Return or the focus leaving the grid then ends it
    ''' uncommitted, as Escape does (Grid_MouseDown, ProcessCmdKey, ContainerActiveControl, WndProc), and Save cancels it.
    ''' </summary>
    Private Function EditUnchanged(ByVal InGrid As DataGridView) As Boolean
        Dim Editing As IDataGridViewEditingControl = TryCast(InGrid.EditingControl, IDataGridViewEditingControl)
        If m_MonoNewRowEditing Is Nothing OrElse Editing Is Nothing OrElse Not InGrid.IsCurrentCellInEditMode Then Return False
        If TypeOf Editing Is ComboBox Then Return ListColumn(InGrid, InGrid.CurrentCellAddress.X) IsNot Nothing AndAlso Not m_ComboPicked AndAlso CType(Editing, ComboBox).SelectedIndex = m_ComboShownIndex
        Return Not Editing.EditingControlValueChanged
    End Function

    ''' <summary>Ends InGrid's edit uncommitted, as Escape does, if it changed nothing (EditUnchanged); True if it did. InFocus False: the grid does not take the focus back.</summary>
    Private Function EndUnchangedEdit(ByVal InGrid As DataGridView, Optional ByVal InFocus As Boolean = True) As Boolean
        If Not EditUnchanged(InGrid) Then Return False
        InGrid.CancelEdit()
        EndedByEscape(InGrid, InFocus)
        Return True
    End Function

    ''' <summary>
    ''' Mono: a grid left for another control (a click into another grid or a box) commits its cell's
    ''' edit as it is left (OnLeave), changed or not, before any event of the grid; .NET Framework's
    ''' commits only a changed edit. Mono's controls take the focus through their form's
    ''' IContainerControl.ActiveControl, set here: an edit that changed nothing (EditUnchanged) first
    ''' ends uncommitted as on a click in the grid, which takes the focus back (EndedByEscape), and
    ''' the grid, no longer editing, is then left. Its cell is validated before, as .NET Framework's grid
    ''' validates the cell it leaves and Mono's only one whose edit it commits (CellValidated), unless on a
    ''' line untyped still, which Save drops; a refusal shows its message, the control clicked having the focus by then
    ''' (Promotion: an Item# picked by Space, left by a click into Description, kept the pick's skip of
    ''' the lookup for the Item# typed next). Mono gives the control the focus only while the focus
    ''' is in its top window; a combo cell's editing combo, disposed as its edit ends (Save, a click into
    ''' a box), leaves it nowhere, so the box clicked, or New's first box, had no caret and the keys went
    ''' nowhere. .NET Framework's active form gives the control the focus: so does this when it is nowhere
    ''' and the control became active; a move that a validation refused is not tried again, which would
    ''' validate and refuse again (Financial Report Template: a detail line without a range, left by a
    ''' click or Tab, gave its message twice).
    ''' </summary>
    Private Property ContainerActiveControl() As Control Implements IContainerControl.ActiveControl
        Get
            Return ActiveControl
        End Get
        Set(ByVal value As Control)
            Dim Grid As DataGridView = AllGrids(Me).FirstOrDefault(Function(g) g.ContainsFocus AndAlso g IsNot value AndAlso Not g.Contains(value))
            If Grid IsNot Nothing AndAlso EditUnchanged(Grid) AndAlso TryCast(Grid.CurrentRow.DataBoundItem, DataRowView)?.Row IsNot m_UntypedLine Then CellValidated(Grid)
            If Grid IsNot Nothing Then EndUnchangedEdit(Grid)
            ActiveControl = value
            If value IsNot Nothing AndAlso ActiveControl Is value AndAlso m_MonoGetFocus IsNot Nothing AndAlso CType(m_MonoGetFocus.Invoke(Nothing, Nothing), IntPtr) = IntPtr.Zero Then value.Focus()
        End Set
    End Property

    ''' <summary>
    ''' Mono: another screen activated (the menu opening one, a click on it, Ctrl+F6) sets the main
    ''' window's ActiveControl, not the screen's (ContainerActiveControl), and so leaves the grid of
    ''' the screen left, which commits its edit (OnLeave), changed or not; .NET Framework's commits
    ''' only a changed edit, and deactivates the screen left. Mono raises Deactivate only on a screen
    ''' that it activated, and a screen brought back to the front (a click on it, Ctrl+F6) after a
    ''' screen whose Load selects a control was opened (Delivery Order, Promotion) is not activated: a
    ''' control of the screen taking the focus made the main window's ActiveControl the screen
    ''' (ContainerControl), and MdiClient.ActivateChild, finding it so, raised no Activated. Nor does
    ''' Form run OnGotFocus on a screen that has an ActiveControl: it focuses that control (Adjustment:
    ''' the new-row Qty's default line in its edit (F2), left by a click on Delivery Order or Ctrl+F6
    ''' and brought back, was stored on Save as a third line). Every screen activated gets the focus
    ''' (WM_SETFOCUS) before the main window's ActiveControl leaves the other screen; one whose Load
    ''' selects a control, opened from the menu, is that ActiveControl already, and the other screen's
    ''' grid commits as that screen comes back. So an edit of the other screens that changed nothing
    ''' ends here uncommitted, the focus staying here (EndUnchangedEdit).
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_SETFOCUS As Integer = &H7
        If m.Msg = WM_SETFOCUS AndAlso IsMdiChild Then
            For Each Other As StdDBForm In MdiParent.MdiChildren.OfType(Of StdDBForm)().Where(Function(f) f IsNot Me)
                Array.ForEach(AllGrids(Other).ToArray(), Sub(g) Other.EndUnchangedEdit(g, False))
            Next
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>ContainerControl's own IContainerControl.ActivateControl.</summary>
    Private Function ContainerActivateControl(ByVal InControl As Control) As Boolean Implements IContainerControl.ActivateControl
        Return CBool(m_ActivateControl.Invoke(Me, {InControl}))
    End Function

    ''' <summary>Mono: XplatUI.GetFocus, the window that has the focus (IntPtr.Zero: none).</summary>
    Private Shared ReadOnly m_MonoGetFocus As Reflection.MethodInfo = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")?.GetMethod("GetFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)

    Private Shared ReadOnly m_ActivateControl As Reflection.MethodInfo = GetType(ContainerControl).GetInterfaceMap(GetType(IContainerControl)).TargetMethods.First(Function(m) m.Name.EndsWith(".ActivateControl"))

    ''' <summary>Control's IsInputKey, ProcessDialogKey and ProcessKeyMessage (ProcessCmdKey).</summary>
    Private Shared ReadOnly m_MonoKeys As Reflection.MethodInfo() = {"IsInputKey", "ProcessDialogKey", "ProcessKeyMessage"}.Select(Function(n) GetType(Control).GetMethod(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)).ToArray()

    ''' <summary>
    ''' Mono: a grid clicked while the tab control holds the focus (a Tab out of the grid's last cell)
    ''' does not take it, and the keys typed then go to the tab control. A click ends an edit that
    ''' changed nothing uncommitted (EditUnchanged); a click on another cell first validates the
    ''' cell left (CellValidated); refused, the click goes nowhere. A click on another line's row
    ''' header only selects the line on Mono; .NET Framework's grid also makes it its current line
    ''' (in the column it stood in, else its first column shown, which Mono's GetFirstColumn gives as
    ''' Nothing), and so its list's current item, which the detail lists and a screen's own Delete
    ''' key follow: so it does here (not with Ctrl or Shift, which add to Mono's selection of lines).
    ''' </summary>
    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim Grid As DataGridView = CType(sender, DataGridView)
        If Not Grid.ContainsFocus Then Grid.Focus()
        Dim Hit As DataGridView.HitTestInfo = Grid.HitTest(e.X, e.Y)
        Dim Header As Boolean = Hit.Type = DataGridViewHitTestType.RowHeader AndAlso Hit.RowIndex <> Grid.CurrentCellAddress.Y AndAlso Control.ModifierKeys = Keys.None
        Dim Moving As Boolean = Header OrElse (Hit.Type = DataGridViewHitTestType.Cell AndAlso New Drawing.Point(Hit.ColumnIndex, Hit.RowIndex) <> Grid.CurrentCellAddress)
        Dim Valid As Boolean = Not Moving OrElse CellValidated(Grid)
        EndUnchangedEdit(Grid)
        If Not Moving Then Return
        If Not Valid Then Array.ForEach({"x", "y"}, Sub(n) GetType(MouseEventArgs).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(e, -1)) : Return
        If Header Then Grid.CurrentCell = Grid(If(Grid.CurrentCellAddress.X >= 0, Grid.CurrentCellAddress.X, Grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First().Index), Hit.RowIndex)
    End Sub

    ''' <summary>
    ''' Mono: the grid validates the cell it leaves (by a click, Tab, Shift+Tab or Return) only if it
    ''' is in edit; .NET Framework's validates it anyway (CellValidating) and, refused, stays on it.
    ''' So InGrid's current cell not in edit, or in an edit that changed nothing (EditUnchanged), which
    ''' the caller then ends uncommitted, is validated here, as .NET Framework's grid validates it in its
    ''' edit (Adjustment, Receiving look an Item# up only then); False if refused.
    ''' </summary>
    Private Function CellValidated(ByVal InGrid As DataGridView) As Boolean
        If m_MonoNewRowEditing Is Nothing OrElse InGrid.CurrentCell Is Nothing OrElse (InGrid.IsCurrentCellInEditMode AndAlso Not EditUnchanged(InGrid)) Then Return True
        Dim Validating As DataGridViewCellValidatingEventArgs = CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {InGrid.CurrentCellAddress.X, InGrid.CurrentCellAddress.Y, InGrid.CurrentCell.FormattedValue}, Nothing), DataGridViewCellValidatingEventArgs)
        GetType(DataGridView).GetMethod("OnCellValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(InGrid, {Validating})
        Return Not Validating.Cancel
    End Function

    Private Sub DetailParent_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then RestoreDataMembers()
    End Sub

    ''' <summary>
    ''' Mono: a grid maps its columns to its list's fields only as it is bound; .NET Framework's maps
    ''' them again as its list's fields change (PropertyDescriptorChanged), as a detail list raises it
    ''' on taking its parent's row's lines. A grid bound while its list had none of its fields (its
    ''' handle made while the parent had no row: a first document's lines, a new template's account
    ''' ranges and total links) is so bound again once the list has them.
    ''' </summary>
    Private Sub Detail_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.PropertyDescriptorChanged Then Return
        For Each Grid As DataGridView In AllGrids(Me).Where(Function(g) g.DataSource Is sender)
            m_MonoReBind?.Invoke(Grid, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Mono: the lists are given their DataMember back (RestoreDataMembers) as soon as the screen
    ''' points them at its loaded dataset, before its own code reads them.
    ''' </summary>
    Private Sub WatchDataMembers()
        For Each Field As Reflection.FieldInfo In Me.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim List As BindingSource = TryCast(Field.GetValue(Me), BindingSource)
            If List Is Nothing Then Continue For
            RemoveHandler List.DataSourceChanged, AddressOf RestoreDataMembers
            AddHandler List.DataSourceChanged, AddressOf RestoreDataMembers
        Next
    End Sub

    ''' <summary>StdDBTranForm turns to its edit page.</summary>
    Friend Overridable Sub ShowEditPage()
    End Sub

    ''' <summary>The MaxLength of the DataColumn behind InControl's first binding; -1 if none.</summary>
    Private Shared Function BoundMaxLength(ByVal InControl As Control) As Integer
        If InControl.DataBindings.Count = 0 Then Return -1
        Dim Bound As Binding = InControl.DataBindings(0)
        Dim Table As DataTable = Nothing
        Dim Source As BindingSource = TryCast(Bound.DataSource, BindingSource)
        If Source IsNot Nothing AndAlso TypeOf Source.List Is DataView Then
            Table = CType(Source.List, DataView).Table
        ElseIf TypeOf Bound.DataSource Is DataSet AndAlso Bound.BindingMemberInfo.BindingPath <> "" Then
            Table = CType(Bound.DataSource, DataSet).Tables(Bound.BindingMemberInfo.BindingPath)
        ElseIf TypeOf Bound.DataSource Is DataTable Then
            Table = CType(Bound.DataSource, DataTable)
        End If
        If Table Is Nothing OrElse Not Table.Columns.Contains(Bound.BindingMemberInfo.BindingField) Then Return -1
        Return Table.Columns(Bound.BindingMemberInfo.BindingField).MaxLength
    End Function
#End Region

    ''' <summary>A screen called with a key is positioned on it once its Load has bound its list.</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        HoldDetailLists(False)
        MyBase.OnLoad(e)
        If m_SearchField <> "" AndAlso m_BindingSource IsNot Nothing Then
            Dim Pos As Integer = m_BindingSource.Find(m_SearchField, m_SearchValue)
            If Pos >= 0 Then m_BindingSource.Position = Pos
            RaiseEvent AfterCallFormSearch(Me, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>A field that fails its validation does not keep the window from closing.</summary>
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        e.Cancel = False
        MyBase.OnFormClosing(e)
    End Sub
End Class
