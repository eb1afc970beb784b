' Opens the connection dialog and keeps the sales and payment states exclusive: setting either one
' resets the other to None, and txtStatus shows the one set last.
Imports ZalnoTia
Imports JalsaLia
Imports System.Data.SqlClient

Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

#Region "Call external dialogs"

    ''' <summary>
    ''' Returns True only when the dialog closes with OK, and refreshes the binding source first.
    ''' </summary>
    Private Function CallConnDlg() As Boolean
        Dim oFmConnectionDlg As New FmConnectionDlg
        oFmConnectionDlg.SystemInfo = Me.SystemInfo
        oFmConnectionDlg.POSDBDataset = Me.POSDBDataset
        oFmConnectionDlg.SkipPOSSync = True
        Dim oReturn As DialogResult = oFmConnectionDlg.ShowDialog
        ' The result is read before disposal, so disposing here does not lose it.
        oFmConnectionDlg.Dispose()
        If oReturn = System.Windows.Forms.DialogResult.OK Then
            Me.RefreshBindingSource()
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region "Properties"
    Public Shadows Property POSSalesStatus() As SalesStatus

        Get
            Return m_POSSalesStatus
        End Get

        Set(ByVal value As SalesStatus)
            ' Recursion guard: setting Sale sets payment None, whose setter tries sales None,
            ' skipped here; txtStatus briefly shows None, then Sale.
            If Not Me.EnterPOSSales Then
                Try
                    Me.EnterPOSSales = True
                    m_POSSalesStatus = value
                    Me.POSPaymentStatus = PaymentStatus.None
                    txtStatus.Text = m_POSSalesStatus.ToString

                Finally
                    ' Finally clears the flag even on an exception, otherwise every later set
                    ' would be silently skipped.
                    Me.EnterPOSSales = False
                End Try
            End If

        End Set
    End Property
    Public Property POSPaymentStatus() As PaymentStatus

        Get
            Return m_POSPaymentStatus
        End Get

        Set(ByVal value As PaymentStatus)
            If Not Me.EnterPOSPayment Then
                Try
                    Me.EnterPOSPayment = True
                    m_POSPaymentStatus = value
                    ' Mirrors the sales setter; the EnterPOSSales guard ends the recursion.
                    Me.POSSalesStatus = SalesStatus.None
                    txtStatus.Text = m_POSPaymentStatus.ToString

                Finally
                    Me.EnterPOSPayment = False
                End Try
            End If

        End Set
    End Property

#End Region

End Class
