''' <summary>
''' Mono's message loop pre-processes a key (PreviewKeyDown, ProcessCmdKey, ProcessDialogKey: Tab,
''' Enter, Escape, arrows, and the Validating, Validated and button clicks they raise) outside the
''' try that hands an error to Application.ThreadException, so such an error leaves Application.Run
''' and ends the program; .NET Framework's loop hands it to ThreadException. A program adds this
''' filter beside its ThreadException handler: it pre-processes the key as Mono's loop does, inside
''' that try. A key it leaves unprocessed goes back to the loop as WM_NULL in the Message the loop
''' pre-processes (the loop dispatches its own copy), so the key is dispatched, not pre-processed
''' twice. While a menu has the keyboard (keyboard_capture) the loop keeps the key; nothing on .NET.
''' </summary>
Public Class KeyErrorFilter
    Implements IMessageFilter

    Private Shared ReadOnly m_MonoKeyboardCapture As Reflection.FieldInfo = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(Application).GetField("keyboard_capture", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static))

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        If m.Msg < &H100 OrElse m.Msg > &H108 OrElse m_MonoKeyboardCapture Is Nothing OrElse m_MonoKeyboardCapture.GetValue(Nothing) IsNot Nothing Then Return False
        Dim Target As Control = Control.FromHandle(m.HWnd)
        If Target Is Nothing Then Return False
        Try
            If Target.PreProcessControlMessage(m) = PreProcessControlState.MessageProcessed Then Return True
        Catch ex As Exception
            Application.OnThreadException(ex)
            Return True
        End Try
        m.Msg = 0
        Return False
    End Function
End Class
