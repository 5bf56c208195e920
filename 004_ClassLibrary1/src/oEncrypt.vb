Imports System.Security.Cryptography
Imports System.Text

Namespace Global.VELLELOR.Data

    ''' <summary>
    ''' Hashes and the name cipher that the licence data and the user passwords use.
    ''' EncryptMD5 gives the MD5 of the text as hex pairs joined by "-" (callers take the pairs at steps
    ''' of three or strip the "-"). EncryptSHA gives the text's bytes, XORed with a SHA-256 keystream, as
    ''' hex pairs with no separator, so PVX can keep it through CodeString; DecryptSHA reverses it.
    ''' </summary>
    Public Class oEncrypt

        Public Shared Function EncryptMD5(ByVal tekst As String) As String
            Using md5 As MD5 = MD5.Create()
                Return BitConverter.ToString(md5.ComputeHash(Encoding.UTF8.GetBytes(tekst)))
            End Using
        End Function

        Public Shared Function EncryptSHA(ByVal tekst As String) As String
            Return BitConverter.ToString(Kljuc(Encoding.UTF8.GetBytes(tekst))).Replace("-", "")
        End Function

        Public Shared Function DecryptSHA(ByVal kod As String) As String
            kod = kod.Replace("-", "")
            Dim bajtovi(kod.Length \ 2 - 1) As Byte
            For i As Integer = 0 To bajtovi.Length - 1
                bajtovi(i) = Convert.ToByte(kod.Substring(i * 2, 2), 16)
            Next
            Return Encoding.UTF8.GetString(Kljuc(bajtovi))
        End Function

        ' Byte n is XORed with byte n Mod 32 of SHA-256(n \ 32); doing it twice gives the input back.
        Private Shared Function Kljuc(ByVal bajtovi() As Byte) As Byte()
            Dim rez(bajtovi.Length - 1) As Byte
            Dim blok() As Byte = Nothing
            Using sha As SHA256 = SHA256.Create()
                For i As Integer = 0 To bajtovi.Length - 1
                    If i Mod 32 = 0 Then blok = sha.ComputeHash(BitConverter.GetBytes(i \ 32))
                    rez(i) = bajtovi(i) Xor blok(i Mod 32)
                Next
            End Using
            Return rez
        End Function

    End Class

End Namespace
