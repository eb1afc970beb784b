''' <summary>
''' Lets the user pick one item group from the MST_ITMGRP table of the dataset passed in through
''' Dataset, and returns its code and name through ItmGrpCode and ItmGrpName. Typing in TextBox1
''' moves the binding source to the first row whose code or name, per the checked radio button,
''' starts with the text. OK copies the current row into the two fields and Cancel clears them, so
''' callers set Dataset first and read the properties after the dialog closes.
''' </summary>
Public Class fmItmGrpDlg
    Inherits ZalnoTia.CSStdDlg

    Private m_ItmGrpCode As String
    Private m_ItmGrpName As String

    ''' <summary>
    ''' Setting TextBox1.Text can first raise TextChanged and run a prefix search; the exact-code
    ''' Find that follows then decides the final position.
    ''' </summary>
    Public Sub SearchText(ByVal InText As String)
        TextBox1.Text = InText
        m_ItmGrpCode = InText
        MST_ITMGRPBindingSource.Position() = MST_ITMGRPBindingSource.Find("ITMGRP_CODE", InText)
    End Sub

    Public Property ItmGrpCode As String
        Get
            Return m_ItmGrpCode
        End Get
        Set(ByVal value As String)
            m_ItmGrpCode = value
        End Set
    End Property

    Public Property ItmGrpName As String
        Get
            Return m_ItmGrpName
        End Get
        Set(ByVal value As String)
            m_ItmGrpName = value
        End Set
    End Property

    Public Overrides Property Dataset() As System.Data.DataSet
        Get
            Return MyBase.Dataset
        End Get
        Set(ByVal value As System.Data.DataSet)
            MyBase.Dataset = value
            ' The value must be a GarvoZaItemDataset for this assignment to succeed.
            GarvoZaItemDataset = value
            MST_ITMGRPBindingSource.DataSource = GarvoZaItemDataset
        End Set
    End Property

    Private Sub fmItmGrpDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Select()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim objRows() As DataRow
        Dim objCode As String = ""

        If rbItmGrpCode.Checked Then
            objRows = GarvoZaItemDataset.MST_ITMGRP.Select(String.Format("ITMGRP_CODE LIKE '{0}*'", FmInvTotal.EscapeLikeValue(TextBox1.Text)))
            If objRows.Length > 0 Then objCode = objRows(0)("ITMGRP_CODE")

            ' Select returns rows, not grid positions, so the first match is looked up again by
            ' value in the binding source. With no match the position stays.
            If objRows.Length > 0 Then MST_ITMGRPBindingSource.Position() = MST_ITMGRPBindingSource.Find("ITMGRP_CODE", objCode)
        Else
            ' Name mode mirrors code mode, but Find matches on ITMGRP_NAME, so with duplicate
            ' names the first binding-source row holding that name is chosen.
            objRows = GarvoZaItemDataset.MST_ITMGRP.Select(String.Format("ITMGRP_NAME LIKE '{0}*'", FmInvTotal.EscapeLikeValue(TextBox1.Text)))
            If objRows.Length > 0 Then objCode = objRows(0)("ITMGRP_NAME")

            If objRows.Length > 0 Then MST_ITMGRPBindingSource.Position() = MST_ITMGRPBindingSource.Find("ITMGRP_NAME", objCode)
        End If
    End Sub

    Private Sub fmItmGrpDlg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+1 selects code search; Ctrl with any other key, the Ctrl key itself included,
        ' selects name search.
        If e.Control Then
            If e.KeyCode = Keys.D1 Then
                rbItmGrpCode.Checked = True
            Else
                rbItmGrpName.Checked = True
            End If
        Else
            If e.KeyCode = Keys.Enter Then
                OK_Button_Click(Me, Nothing)
            ElseIf e.KeyCode = Keys.Escape Then
                Cancel_Button_Click(Me, Nothing)
            End If
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                If MST_ITMGRPBindingSource.Position > 0 Then MST_ITMGRPBindingSource.Position -= 1
                e.SuppressKeyPress = True
            Case Keys.Down
                ' With 5 rows, Down at position 4 gives 5 = Count, so the position stays; with no
                ' rows, Position -1 plus 1 equals Count 0, so it stays too.
                If (MST_ITMGRPBindingSource.Position + 1) <> MST_ITMGRPBindingSource.Count Then MST_ITMGRPBindingSource.Position += 1
                e.SuppressKeyPress = True
        End Select
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

        ' The fields are filled after Close, so callers should read them once ShowDialog returns.
        Dim currentRow As DataRowView = CType(MST_ITMGRPBindingSource.Current, DataRowView)

        If currentRow Is Nothing Then
            m_ItmGrpCode = ""
            m_ItmGrpName = ""
        Else
            m_ItmGrpCode = currentRow("ITMGRP_CODE")
            m_ItmGrpName = currentRow("ITMGRP_NAME")
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        ' A code set earlier through ItmGrpCode or SearchText is cleared too, so Cancel never
        ' returns a group.
        m_ItmGrpCode = ""
        m_ItmGrpName = ""
    End Sub
End Class
