''' <summary>
''' Base of the OK/Cancel dialogs. Cancel closes with DialogResult.Cancel; OK closes only when the
''' dialog's own handler sets DialogResult, so a handler that refuses the input keeps it open.
''' </summary>
Partial Public Class CSStdDlg

    Public Property SystemInfo() As JalsaLia.CSSystemInfo

    Public Overridable Property Dataset() As DataSet

    ''' <summary>Called by the caller before ShowDialog to set up the controls.</summary>
    Public Overridable Sub InitControls()
    End Sub
End Class
