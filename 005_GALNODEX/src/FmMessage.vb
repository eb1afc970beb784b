''' <summary>
''' A small window that tells the user what a long task is doing (lbMsg) while it runs; the
''' caller sets the text, shows it, paints it with Update and closes it when done.
''' </summary>
Public Class FmMessage

End Class
