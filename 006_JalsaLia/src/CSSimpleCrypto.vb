''' <summary>
''' Reversible encoding of the names and passwords that are stored as binary columns
''' (MST_POSUSER.POSUSER_PASS, CompsDBs.AdminData). It only keeps them from being stored as
''' plain text; it is not a cipher.
''' </summary>
Public Class CSSimpleCrypto

    Private Shared ReadOnly Key As Byte() = System.Text.Encoding.ASCII.GetBytes("JalsaLia")

    ''' <summary>
    ''' Byte 0 holds the text's length (mod 256), so even the empty string gives a value; each
    ''' UTF-8 byte of the text follows, XORed with the key.
    ''' </summary>
    Public Function Encrypt(ByVal InText As String) As Byte()
        Dim Data As Byte() = System.Text.Encoding.UTF8.GetBytes(If(InText, ""))
        Dim Result(Data.Length) As Byte
        Result(0) = CByte(Data.Length And &HFF)
        For i As Integer = 0 To Data.Length - 1
            Result(i + 1) = Data(i) Xor Key(i Mod Key.Length)
        Next
        Return Result
    End Function

    Public Function Decrypt(ByVal InData As Byte()) As String
        If InData Is Nothing OrElse InData.Length < 2 Then Return ""
        Dim Data(InData.Length - 2) As Byte
        For i As Integer = 0 To Data.Length - 1
            Data(i) = InData(i + 1) Xor Key(i Mod Key.Length)
        Next
        Return System.Text.Encoding.UTF8.GetString(Data)
    End Function
End Class
