' Converts text to a wrapped string and back. PlainText(text) stores the text and at once
' compresses it, encrypts it when a passphrase is set, and stores the Base64 between prefix and
' suffix as the encoded side. EncodedText(text) strips the wrapper and runs the same steps
' backwards to fill the plain side. Passphrase, prefix and suffix must be set before either of
' these calls, because each conversion runs only then.
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography

Public Enum SourceMode
    FromSource
    FromText
End Enum

''' <summary>
''' Plain text in the chosen encoding is compressed, encrypted with the passphrase when one is
''' set, turned into Base64 and wrapped in prefix and suffix. EncodedText(text) reverses it.
''' </summary>
Partial Public NotInheritable Class TextExtractor
    ''' <summary>
    ''' When this is empty, the encryption step is skipped in both directions.
    ''' </summary>
    Private _passphrase As String = String.Empty

    Public Sub SetPassphrase(ByVal passphrase As String)
        _passphrase = passphrase
    End Sub

    Public Sub SetPrefix(ByVal prefix As String)
        _prefix = prefix
    End Sub

    Public Sub SetSuffix(ByVal suffix As String)
        _suffix = suffix
    End Sub

    Public Sub PlainText(ByVal text As String)
        _text = text
        _hasText = True
        ProcessText()
    End Sub

    Public Function PlainText() As String
        Return _text
    End Function

    Public Sub EncodedText(ByVal text As String)
        _source = text
        ReadSource()
    End Sub

    Public Function EncodedText() As String
        Return _source
    End Function

    Public Function InputLength() As Integer
        Return _text.Length
    End Function

    Public Function OutputLength() As Integer
        Return _source.Length
    End Function

    Public Function Ratio() As Double
        ' Empty input gives 0 instead of the Infinity that Integer / Integer would yield.
        If _text.Length = 0 Then Return 0
        Return _source.Length / _text.Length
    End Function

    Private Sub ProcessText()
        Dim packed As Byte()
        Using output As New MemoryStream()
            Using zip As New DeflateStream(output, CompressionMode.Compress)
                Dim data As Byte() = _encoding.GetBytes(_text)
                zip.Write(data, 0, data.Length)
            End Using
            packed = output.ToArray()
        End Using
        If _passphrase.Length > 0 Then packed = Transform(packed, True)
        _source = _prefix & Convert.ToBase64String(packed) & _suffix
    End Sub

    Private Sub ReadSource()
        Dim content As String = _source
        ' Prefix and suffix are removed by length, as the FromText constructor does.
        If content.Length >= _prefix.Length + _suffix.Length Then
            ' Prefix and suffix are cut by length only, without checking what they contain. With
            ' "<<" and ">>", "<<QUJD>>" (8 characters) becomes Substring(2, 4) = "QUJD". Text
            ' shorter than the two together is decoded whole.
            content = content.Substring(_prefix.Length, content.Length - _prefix.Length - _suffix.Length)
        End If
        Dim packed As Byte() = Convert.FromBase64String(content)
        ' If decryption or the decompression below throws, the method ends before _text and
        ' _hasText are set.
        If _passphrase.Length > 0 Then packed = Transform(packed, False)
        Using input As New MemoryStream(packed), zip As New DeflateStream(input, CompressionMode.Decompress), reader As New StreamReader(zip, _encoding)
            _text = reader.ReadToEnd()
        End Using
        _hasText = True
    End Sub

    ''' <summary>
    ''' AES with a key and IV derived from the passphrase.
    ''' </summary>
    Private Function Transform(ByVal data As Byte(), ByVal encrypt As Boolean) As Byte()
        ' Key and IV come from one PBKDF2 stream, 32 bytes and then the next 16, so one passphrase
        ' always gives the same AES-256 key and IV and nothing needs to be stored. The salt is
        ' "TextExtractor" in _encoding, so an encoding with other bytes for it, such as UTF-16,
        ' derives different keys.
        Using derive As New Rfc2898DeriveBytes(_passphrase, _encoding.GetBytes("TextExtractor"), 1000), engine As Aes = Aes.Create()
            engine.Key = derive.GetBytes(32)
            engine.IV = derive.GetBytes(16)
            Using cipher As ICryptoTransform = If(encrypt, engine.CreateEncryptor(), engine.CreateDecryptor())
                Return cipher.TransformFinalBlock(data, 0, data.Length)
            End Using
        End Using
    End Function
End Class
