Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Types into a DataGridView as a person does, in the test's process: the grid's form is activated
''' and the grid focused, a cell is made current by a mouse click on it (the grid's own mouse
''' handling), and the text goes in as key strokes (SendKeys.SendWait: key messages into the
''' focused control, so the first character starts the edit and the rest go into the editing
''' control; the grid's own Tab commits the cell and moves on). Nothing is written to the lists.
''' <list type="bullet">
''' <item>TypeLine(Grid, property, text, property, text, ...): clicks the new-row line's cell of
''' the first DataPropertyName, types its text, Tab; then each following cell of that line the same
''' way (a click on it, its text, Tab). Returns the grid row index of the typed line. A text ending
''' in a space types the Space pickers' key after the text (wrap the call in the test's Answer for
''' the dialog it opens). A text given for a combo cell is picked in its drop-down by its display
''' text (PickCombo).</item>
''' <item>EditCell(Grid, row, property, text): the same on a line already there (row index).</item>
''' <item>PickCombo(Grid, row, property, display text): clicks the combo cell, opens its editing
''' combo and moves to the item with the display text with the arrow keys, then Tab.</item>
''' <item>ClickCell(Grid, row, property) and Press(Grid, SendKeys text): a click on a cell, and
''' key strokes into the focused control (e.g. "{ENTER}", "{DOWN}", " "); Press also takes another
''' control of the form, which it focuses. MouseClick(Grid, column, row): a click on a cell or row
''' header that leaves the focus where it is.</item>
''' </list>
''' </summary>
Public Module GridTyping

    Public Function TypeLine(ByVal Grid As DataGridView, ByVal ParamArray InCells() As String) As Integer
        Dim Row As Integer = Grid.NewRowIndex
        If Row < 0 Then Throw New InvalidOperationException(Grid.Name & " has no new-row line")
        For i As Integer = 0 To InCells.Length - 2 Step 2
            EditCell(Grid, Row, InCells(i), InCells(i + 1))
        Next
        Return Row
    End Function

    Public Sub EditCell(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InProperty As String, ByVal InText As String)
        If TypeOf GridColumn(Grid, InProperty) Is DataGridViewComboBoxColumn Then
            PickCombo(Grid, InRow, InProperty, InText)
            Return
        End If
        ClickCell(Grid, InRow, InProperty)
        ' A picker's Space goes after the text, so that the text is in the editing control first.
        Dim Picker As Boolean = InText.Length > 1 AndAlso InText.EndsWith(" ")
        Press(Grid, Escape(If(Picker, InText.Substring(0, InText.Length - 1), InText)))
        If Picker Then Press(Grid, " ")
        Press(Grid, "{TAB}")
    End Sub

    Public Sub PickCombo(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InProperty As String, ByVal InDisplayText As String)
        ClickCell(Grid, InRow, InProperty)
        If Grid.EditingControl Is Nothing Then Press(Grid, "{F2}")
        Dim Box As ComboBox = CType(Grid.EditingControl, ComboBox)
        Dim Index As Integer = Enumerable.Range(0, Box.Items.Count).First(Function(i) Box.GetItemText(Box.Items(i)) = InDisplayText)
        Press(Grid, "{HOME}")
        For i As Integer = 1 To Index
            Press(Grid, "{DOWN}")
        Next
        Press(Grid, "{TAB}")
    End Sub

    ''' <summary>The Item# cell of line InRow emptied as a person does (F2, Backspaces) and left with Tab.</summary>
    Public Sub EmptyItemCode(ByVal Grid As DataGridView, ByVal InRow As Integer)
        ClickCell(Grid, InRow, "ITEM_CODE")
        Press(Grid, "{F2}{END}{BACKSPACE 20}")
        Press(Grid, "{TAB}")
    End Sub

    ''' <summary>A left click on the cell, through the grid's mouse handling.</summary>
    Public Sub ClickCell(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InProperty As String)
        Focus(Grid)
        Dim Column As Integer = GridColumn(Grid, InProperty).Index
        Grid.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(InRow, Grid.FirstDisplayedScrollingRowIndex))
        Dim Bounds As Drawing.Rectangle = Grid.GetCellDisplayRectangle(Column, InRow, False)
        Dim Args As New MouseEventArgs(MouseButtons.Left, 1, Bounds.X + Bounds.Width \ 2, Bounds.Y + Bounds.Height \ 2, 0)
        Raise(Grid, "OnMouseDown", Args)
        Raise(Grid, "OnMouseUp", Args)
        Raise(Grid, "OnMouseClick", Args)
        Raise(Grid, "OnClick", Args)
        Application.DoEvents()
    End Sub

    ''' <summary>A left click on a cell (InColumn -1: the line's row header) by the grid's mouse handling alone, the focus left where it is (ClickCell's window activation would leave the grid first).</summary>
    Public Sub MouseClick(ByVal Grid As DataGridView, ByVal InColumn As Integer, ByVal InRow As Integer)
        Dim Bounds As Drawing.Rectangle = Grid.GetCellDisplayRectangle(InColumn, InRow, False)
        Dim Args As New MouseEventArgs(MouseButtons.Left, 1, Bounds.X + Bounds.Width \ 2, Bounds.Y + Bounds.Height \ 2, 0)
        Raise(Grid, "OnMouseDown", Args)
        Raise(Grid, "OnMouseUp", Args)
    End Sub

    ''' <summary>Key strokes (SendKeys syntax) into the focused control of the grid's form.</summary>
    Public Sub Press(ByVal Grid As Control, ByVal InKeys As String)
        If Not Grid.ContainsFocus Then Focus(Grid)
        If Type.GetType("Mono.Runtime") Is Nothing Then
            SendKeys.SendWait(InKeys)
        Else
            ' Mono's SendKeys hands its key messages to the window the X server has focused, which
            ' no window manager sets under Xvfb; they are handed to the grid's window instead, and
            ' Mono gives them to its focused control as it does the keyboard's.
            Dim Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Static
            GetType(SendKeys).GetMethod("Parse", Flags).Invoke(Nothing, {InKeys})
            Dim Queue As Collections.Queue = CType(GetType(SendKeys).GetField("keys", Flags).GetValue(Nothing), Collections.Queue)
            GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SendInput", Flags).Invoke(Nothing, {Grid.Handle, Queue})
            Queue.Clear()
            ' Mono's DoEvents, unlike its message loop and .NET's DoEvents, dispatches key messages
            ' without letting the controls pre-process them (Tab, Enter, arrows: ProcessDialogKey).
            Application.AddMessageFilter(KeyLoop)
            Try
                Application.DoEvents()
            Finally
                Application.RemoveMessageFilter(KeyLoop)
            End Try
        End If
        Application.DoEvents()
    End Sub

    Private ReadOnly KeyLoop As New PreProcessKeys

    ''' <summary>What Mono's message loop does with a key message before it dispatches it.</summary>
    Private Class PreProcessKeys
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            If m.Msg < &H100 OrElse m.Msg > &H108 Then Return False
            Dim Target As Control = Control.FromHandle(m.HWnd)
            Return Target IsNot Nothing AndAlso Target.PreProcessControlMessage(m) = PreProcessControlState.MessageProcessed
        End Function
    End Class

    Private Sub Focus(ByVal Grid As Control)
        Dim Owner As Form = Grid.FindForm()
        If Owner.IsMdiChild Then Owner.MdiParent.Activate()
        Owner.Activate()
        If Not Grid.ContainsFocus Then Grid.Focus()
        Application.DoEvents()
    End Sub

    Private Function GridColumn(ByVal Grid As DataGridView, ByVal InProperty As String) As DataGridViewColumn
        Return Grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = InProperty AndAlso c.Visible)
    End Function

    ''' <summary>Text as SendKeys types it literally.</summary>
    Private Function Escape(ByVal InText As String) As String
        Return String.Concat(InText.Select(Function(c) If("+^%~(){}[]".Contains(c), "{" & c & "}", CStr(c))))
    End Function

    Private Sub Raise(ByVal InControl As Control, ByVal InMethod As String, ByVal InArgs As EventArgs)
        InControl.GetType().GetMethod(InMethod, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {InArgs.GetType()}, Nothing).Invoke(InControl, {InArgs})
    End Sub
End Module
