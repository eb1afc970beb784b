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

    ''' <summary>
    ''' Mono: a button clicks on a Space release that it never saw pressed, as on the release of the
    ''' Space that opened a dialog shown again with its button focused (FmPOS's item list after OK,
    ''' which Mono's Enter focuses as the AcceptButton); .NET Framework's button clicks only on the
    ''' release of its own Space press. Such a release is dropped.
    ''' </summary>
    Protected Overrides Function ProcessKeyPreview(ByRef m As Message) As Boolean
        If m.Msg = &H101 AndAlso m.WParam.ToInt32() = Keys.Space AndAlso m_MonoPressed IsNot Nothing AndAlso TypeOf FromHandle(m.HWnd) Is ButtonBase AndAlso Not CBool(m_MonoPressed.GetValue(FromHandle(m.HWnd))) Then Return True
        Return MyBase.ProcessKeyPreview(m)
    End Function

    ''' <summary>Mono's ButtonBase.is_pressed, set by the button's Space press (and left mouse press); on Mono only.</summary>
    Private Shared ReadOnly m_MonoPressed As Reflection.FieldInfo = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(ButtonBase).GetField("is_pressed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance))
End Class
