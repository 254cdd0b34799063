' The constructor runs PBKDF2 once and keeps only the resulting key bytes, which Encrypt and
' Decrypt then share. Encrypt puts a newly generated 16-byte IV in front of the AES output, and
' Decrypt reads the IV back from that same place, so the two work only as a pair. The file also
' holds a letter-shift cipher whose Decodificar is codificar with the shift negated, and a module
' function that returns My.Settings.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' AES in CBC mode. The key is derived from the key text for the chosen size; each result is a
''' fresh IV followed by the cipher text, in Base64.
''' </summary>
Public NotInheritable Class AesCipher
    Public Enum KeySize
        AES128 = 128
        AES192 = 192
        AES256 = 256
    End Enum

    Private ReadOnly _key As Byte()

    Public Sub New(ByVal size As KeySize, ByVal key As String)
        ' The salt carries the bit count (for example "AesCipher.KeySize256"), so one key text
        ' gives a different key at each size.
        Using derive As New Rfc2898DeriveBytes(key, Encoding.UTF8.GetBytes("AesCipher.KeySize" & CInt(size)), 1000)
            ' Bits to bytes: 128, 192 and 256 give 16, 24 and 32 key bytes.
            _key = derive.GetBytes(CInt(size) \ 8)
        End Using
    End Sub

    Public Function Encrypt(ByVal text As String) As String
        Using engine As Aes = Aes.Create()
            engine.Key = _key
            engine.GenerateIV()
            Using output As New MemoryStream()
                output.Write(engine.IV, 0, engine.IV.Length)
                ' The CryptoStream must be closed before ToArray so that the last padded block is
                ' written; MemoryStream.ToArray still works after the stream is closed. With the
                ' default PKCS7 padding, the 14 UTF-8 bytes of "texto plano ñ" become 16 cipher
                ' bytes, or 32 bytes with the IV, which is 44 Base64 characters.
                Using crypto As New CryptoStream(output, engine.CreateEncryptor(), CryptoStreamMode.Write)
                    Dim data As Byte() = Encoding.UTF8.GetBytes(text)
                    crypto.Write(data, 0, data.Length)
                End Using
                Return Convert.ToBase64String(output.ToArray())
            End Using
        End Using
    End Function

    Public Function Decrypt(ByVal text As String) As String
        Dim data As Byte() = Convert.FromBase64String(text)
        Using engine As Aes = Aes.Create()
            engine.Key = _key
            Dim iv(15) As Byte
            ' The first 16 bytes are the IV written by Encrypt; input that decodes to fewer than
            ' 16 bytes makes Array.Copy throw.
            Array.Copy(data, iv, 16)
            engine.IV = iv
            Using decryptor As ICryptoTransform = engine.CreateDecryptor()
                Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 16, data.Length - 16))
            End Using
        End Using
    End Function
End Class

Namespace Global.kpy
    ''' <summary>
    ''' Shifts letters within their alphabet (A-Z, a-z) by the given amount; other characters stay.
    ''' </summary>
    Public NotInheritable Class CeasarShiftCipherEngine
        Public Function codificar(ByVal text As String, ByVal shift As Integer) As String
            Dim result As New StringBuilder(text.Length)
            For Each ch As Char In text
                If ch >= "A"c AndAlso ch <= "Z"c Then
                    ' VB Mod keeps the sign of the dividend, so the +26 and the second Mod bring
                    ' negatives into 0..25. Shift -5 on 'A' gives -5, then 21, so 'V'; shift 3 on
                    ' 'X' gives 26 Mod 26 = 0, so 'A'.
                    result.Append(ChrW(AscW("A"c) + (((AscW(ch) - AscW("A"c) + shift) Mod 26) + 26) Mod 26))
                ElseIf ch >= "a"c AndAlso ch <= "z"c Then
                    result.Append(ChrW(AscW("a"c) + (((AscW(ch) - AscW("a"c) + shift) Mod 26) + 26) Mod 26))
                Else
                    result.Append(ch)
                End If
            Next
            Return result.ToString()
        End Function

        Public Function Decodificar(ByVal text As String, ByVal shift As Integer) As String
            Return codificar(text, -shift)
        End Function
    End Class
End Namespace

Module SessionManager
    Public Function qd() As My.MySettings
        Return My.Settings
    End Function
End Module
