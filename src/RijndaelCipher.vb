Imports System.IO
Imports System.Security.Cryptography

Public NotInheritable Class RijndaelCipher

    Private Function EncryptBytes(ByVal data() As Byte, ByVal key() As Byte, ByVal iv() As Byte) As Byte()
        Try
            Dim ms As MemoryStream = New MemoryStream()
            Dim alg As Rijndael = Rijndael.Create()
            alg.Key = key
            alg.IV = iv
            Dim cs As CryptoStream = New CryptoStream(ms, alg.CreateEncryptor(), CryptoStreamMode.Write)
            cs.Write(data, 0, data.Length)
            cs.Close()
            Return ms.ToArray()
        Catch ex As Exception
            MsgBox(ResourceStrings.uc(857908935), MsgBoxStyle.Information, ResourceStrings.uc(857900235))
        End Try
    End Function

    Public Function EncryptString(ByVal strMensaje As String, ByVal strPassword As String, ByVal intCipherBits As Integer) As String
        Try
            Dim messageBytes() As Byte = Text.Encoding.Unicode.GetBytes(strMensaje)

            ' Derivamos el IV y la llave secreta a partir de la passphrase (strPassword)
            ' requiere .Net Framework 2.0
            Dim deriveBytes As New PasswordDeriveBytes(strPassword, Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))

            If intCipherBits = 128 Then
                ' Se genera clave de 128 bits y que usa un vector de inicializacion de 128 bits
                Dim cipherBytes() As Byte = EncryptBytes(messageBytes, deriveBytes.GetBytes(16), deriveBytes.GetBytes(16))
                Return Convert.ToBase64String(cipherBytes)
            End If

            If intCipherBits = 192 Then
                ' Se genera clave de 192 bits y que usa un vector de inicializacion de 128 bits
                Dim cipherBytes() As Byte = EncryptBytes(messageBytes, deriveBytes.GetBytes(24), deriveBytes.GetBytes(16))
                Return Convert.ToBase64String(cipherBytes)
            End If

            If intCipherBits = 256 Then
                ' Se genera clave de 256 bits y que usa un vector de inicializacion de 128 bits
                Dim cipherBytes() As Byte = EncryptBytes(messageBytes, deriveBytes.GetBytes(32), deriveBytes.GetBytes(16))
                Return Convert.ToBase64String(cipherBytes)
            End If

            Return CStr(intCipherBits)

        Catch ex As Exception
            MsgBox(ResourceStrings.uc(857900199), MsgBoxStyle.Information, ResourceStrings.uc(857908935))
        End Try
    End Function

    Private Function DecryptBytes(ByVal data() As Byte, ByVal key() As Byte, ByVal iv() As Byte) As Byte()
        Try

            Dim ms As MemoryStream = New MemoryStream()

            Dim alg As Rijndael = Rijndael.Create()

            alg.Key = key

            alg.IV = iv

            Dim cs As CryptoStream = New CryptoStream(ms, alg.CreateDecryptor(), CryptoStreamMode.Write)

            cs.Write(data, 0, data.Length)

            cs.Close()

            Return ms.ToArray()

        Catch ex As Exception
            MsgBox(ResourceStrings.uc(857900173), MsgBoxStyle.Information, ResourceStrings.uc(857900143))
            Throw
        End Try


    End Function

    Public Function DecryptString(ByVal strMensaje As String, ByVal strPassword As String, ByVal intCipherBits As Integer) As String
        Try
            Dim messageBytes() As Byte = Convert.FromBase64String(strMensaje)

            ' Derivamos el IV y la llave secreta a partir de la passphrase (strPassword)

            ' requiere .Net Framework 2.0
            Dim deriveBytes As New PasswordDeriveBytes(strPassword, Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))

            If intCipherBits = 128 Then
                ' Se genera clave de 128 bits y que usa un vector de inicializacion de 128 bits
                Dim plainBytes() As Byte = DecryptBytes(messageBytes, deriveBytes.GetBytes(16), deriveBytes.GetBytes(16))
                Return Text.Encoding.Unicode.GetString(plainBytes)
            End If

            If intCipherBits = 192 Then
                ' Se genera clave de 192 bits y que usa un vector de inicializacion de 128 bits
                Dim plainBytes() As Byte = DecryptBytes(messageBytes, deriveBytes.GetBytes(24), deriveBytes.GetBytes(16))
                Return Text.Encoding.Unicode.GetString(plainBytes)
            End If

            If intCipherBits = 256 Then
                ' Se genera clave de 256 bits y que usa un vector de inicializacion de 128 bits
                Dim plainBytes() As Byte = DecryptBytes(messageBytes, deriveBytes.GetBytes(32), deriveBytes.GetBytes(16))
                Return Text.Encoding.Unicode.GetString(plainBytes)
            End If

            Return CStr(intCipherBits)

        Catch ex As Exception
            MsgBox(ResourceStrings.uc(857900102), MsgBoxStyle.Information, ResourceStrings.uc(857908935))
            Throw
        End Try
    End Function

End Class
