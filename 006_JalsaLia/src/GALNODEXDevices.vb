Imports System.IO

Namespace GALNODEXDevices

    ''' <summary>
    ''' Two-line customer display on the port that the terminal settings name. The port is opened
    ''' as a file and each Write appends its two lines, so a plain file can stand in for the
    ''' device. A port of "NONE" means no display.
    ''' </summary>
    Public Class GALNODEXDisplay
        Private m_Port As String
        Private m_Writer As StreamWriter

        Public Sub New(ByVal InPort As String)
            m_Port = InPort
        End Sub

        ''' <summary>
        ''' Returns False, without throwing, when the port cannot be opened.
        ''' </summary>
        Public Function Open() As Boolean
            If String.IsNullOrEmpty(m_Port) OrElse m_Port.ToUpper = "NONE" Then Return False
            Try
                m_Writer = New StreamWriter(m_Port, True)
                m_Writer.AutoFlush = True
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Does nothing while the display is not open.
        ''' </summary>
        Public Sub Write(ByVal Line1 As String, ByVal Line2 As String)
            If m_Writer Is Nothing Then Exit Sub
            m_Writer.WriteLine(Line1)
            m_Writer.WriteLine(Line2)
        End Sub

        Public Sub Close()
            If m_Writer Is Nothing Then Exit Sub
            m_Writer.Close()
            m_Writer = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' Receipt printer with the cash drawer wired to it. Open starts a batch on the port, which is
    ''' opened as a file for appending; Close ends the batch and sends it. Cut and KickDrawer send
    ''' the ESC/POS commands for a paper cut and a drawer pulse.
    ''' </summary>
    Public Class GALNODEXPrinter
        Private m_Writer As StreamWriter

        Public Function Open(ByVal InPort As String) As Boolean
            Close()
            Try
                m_Writer = New StreamWriter(InPort, True, System.Text.Encoding.GetEncoding("iso-8859-1"))
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub WriteLine(ByVal InText As String)
            If m_Writer Is Nothing Then Exit Sub
            m_Writer.WriteLine(InText)
        End Sub

        Public Sub Cut()
            If m_Writer Is Nothing Then Exit Sub
            m_Writer.Write(ChrW(29) & "V" & ChrW(1))
        End Sub

        Public Sub KickDrawer()
            If m_Writer Is Nothing Then Exit Sub
            m_Writer.Write(ChrW(27) & "p" & ChrW(0) & ChrW(25) & ChrW(250))
        End Sub

        Public Sub Close()
            If m_Writer Is Nothing Then Exit Sub
            m_Writer.Close()
            m_Writer = Nothing
        End Sub
    End Class
End Namespace
