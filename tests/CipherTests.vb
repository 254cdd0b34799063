' These xUnit tests cover the string ciphers and the counter. Each cipher must change its input
' and give it back, and a wrong key must not give it back. CharacterCounter must count
' case-sensitively, with one entry per distinct character of its first argument.
Imports Aes_Hacker_Edition

Public Class CipherTests
    <Fact>
    Public Sub AesCipherRoundTripsEachKeySizeAndRefusesWrongKey()
        For Each size As AesCipher.KeySize In [Enum].GetValues(GetType(AesCipher.KeySize))
            Dim cipher As New AesCipher(size, "clave secreta")
            Dim sealed As String = cipher.Encrypt("texto plano ñ")
            Assert.NotEqual("texto plano ñ", sealed)
            Assert.Equal("texto plano ñ", cipher.Decrypt(sealed))
            ' This stays Nothing when the wrong key throws, so both a CryptographicException and
            ' wrong text pass.
            Dim opened As String = Nothing
            Try
                opened = New AesCipher(size, "otra clave").Decrypt(sealed)
            Catch ex As Security.Cryptography.CryptographicException
            End Try
            Assert.NotEqual("texto plano ñ", opened)
        Next
    End Sub

    <Fact>
    Public Sub RijndaelCipherRoundTripsAt128192And256()
        Dim cipher As New RijndaelCipher
        For Each bits As Integer In {128, 192, 256}
            Dim sealed As String = cipher.EncryptString("mensaje", "senha", bits)
            Assert.NotEqual("mensaje", sealed)
            Assert.Equal("mensaje", cipher.DecryptString(sealed, "senha", bits))
        Next
        ' Answering dismisses any box the call opens, so only the FormatException decides the
        ' outcome.
        Assert.Throws(Of FormatException)(Sub() TestWindows.Answering(Sub() cipher.DecryptString("no es base64!", "senha", 256)))
    End Sub

    <Fact>
    Public Sub CaesarDecodificarUndoesCodificar()
        Dim engine As New kpy.CeasarShiftCipherEngine
        ' 'X'+3 wraps to 'A', while '-', ' ' and '9' pass through unchanged.
        Assert.Equal("Def-Abc 9", engine.codificar("Abc-Xyz 9", 3))
        ' 29 is 3 plus a full turn of the alphabet, and -5 takes the negative-remainder path.
        For Each shift As Integer In {3, 29, -5}
            Assert.Equal("Abc-Xyz 9", engine.Decodificar(engine.codificar("Abc-Xyz 9", shift), shift))
        Next
    End Sub

    <Fact>
    Public Sub TextExtractorGivesBackThroughPrefixSuffixAndPassphrase()
        ' This is 400 characters of one repeated phrase, so Deflate shrinks it enough that the
        ' ratio stays under 1 even after AES padding and Base64.
        Dim plain As String = String.Concat(Enumerable.Repeat("texto que se repite ", 20))
        Dim packer As New TextExtractor(Text.Encoding.UTF8)
        packer.SetPassphrase("frase")
        packer.SetPrefix("<<")
        packer.SetSuffix(">>")
        packer.PlainText(plain)
        Dim packed As String = packer.EncodedText()
        Assert.StartsWith("<<", packed)
        Assert.EndsWith(">>", packed)
        Assert.Equal(plain.Length, packer.InputLength())
        Assert.Equal(packed.Length, packer.OutputLength())
        Assert.Equal(packed.Length / plain.Length, packer.Ratio())
        Assert.InRange(packer.Ratio(), 0.0, 1.0)

        Dim unpacker As New TextExtractor(Text.Encoding.UTF8)
        unpacker.SetPassphrase("frase")
        unpacker.SetPrefix("<<")
        unpacker.SetSuffix(">>")
        unpacker.EncodedText(packed)
        Assert.Equal(plain, unpacker.PlainText())

        Dim wrong As New TextExtractor(Text.Encoding.UTF8)
        wrong.SetPassphrase("otra")
        wrong.SetPrefix("<<")
        wrong.SetSuffix(">>")
        ' Any exception counts, since a wrong passphrase can fail in decryption or in
        ' decompression.
        Assert.ThrowsAny(Of Exception)(Sub() wrong.EncodedText(packed))
    End Sub

    <Fact>
    Public Sub CharacterCounterFollowsItsRules()
        Dim counts = CharacterCounter.CountCharacters("ab", "abba")
        Assert.Equal(2, counts("a"c))
        Assert.Equal(2, counts("b"c))
        Assert.Empty(CharacterCounter.CountCharacters("", "abba"))
        ' Only characters of the first argument are counted, case-sensitively: 'A' and 'z' get
        ' entries of 0 next to 3 for 'a'.
        counts = CharacterCounter.CountCharacters("aAz", "aaa")
        Assert.Equal(3, counts.Count)
        Assert.Equal(3, counts("a"c))
        Assert.Equal(0, counts("A"c))
        Assert.Equal(0, counts("z"c))
        ' A character repeated in the first argument gets one entry.
        Assert.Single(CharacterCounter.CountCharacters("xx", "x"))
    End Sub
End Class
