' Event handlers and helpers of Form1 that derive three keys, run a layered text encryption and
' its reverse, and count down a click-based trial. Encryption works on PlainTextBox in place:
' CompressText, then AES keyed by ThirdKeyLabel, then _chainCipher keyed by FirstKeyLabel, then a
' bitwise XOR against a random pad kept in PadTextBox, then TransformOutput. Decryption runs the
' same stages in reverse order. The three key labels and the pad box are shared state, and each
' key derivation reads the label filled by the step before it. The same labels and pad must
' therefore still be present when decrypting. Every Encrypt or Decrypt click first decrements and
' saves My.Settings.trial.
Imports System.Text
Imports System.IO
Imports kpy
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each round encrypts the previous round's output, so the label ends up holding the second
    ''' round. EncodeSecondKey then shifts that text. Integer.Parse throws on a non-numeric
    ''' CipherSizeSelector, and that throw lands in the catch.
    ''' </summary>
    Private Sub DeriveSecondKey()

        Try

            ' Two Rijndael passes using FirstKeyLabel as key. A parse or encode failure shows a
            ' message and skips EncodeSecondKey.
            For index = 1 To 2

                SecondKeyLabel.Text = _keyManager.Encrypt(SecondKeyLabel.Text, FirstKeyLabel.Text, Integer.Parse(CipherSizeSelector.Text))

            Next

            EncodeSecondKey()

        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(857912746), MsgBoxStyle.Information, ResourceStrings.GetString(857908935))
        End Try
    End Sub

    ''' <summary>
    ''' A failure in a later round leaves ThirdKeyLabel holding the rounds already done and skips
    ''' EncodeThirdKey.
    ''' </summary>
    Private Sub DeriveThirdKey()

        Try

            ' Three Rijndael passes keyed by the text of SecondKeyLabel, so DeriveSecondKey must run
            ' first.
            For index = 1 To 3

                ThirdKeyLabel.Text = _keyManager.Encrypt(ThirdKeyLabel.Text, SecondKeyLabel.Text, Integer.Parse(CipherSizeSelector.Text))

            Next

            EncodeThirdKey()

        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(857912746), MsgBoxStyle.Information, ResourceStrings.GetString(857908935))
        End Try
    End Sub

    ''' <summary>
    ''' XORs each character code of DataIn with a key character and appends the result as hex. The
    ''' key position is (index Mod key length) + 1, so with a three-character key, data characters
    ''' 1, 2, 3 and 4 use key characters 2, 3, 1 and 2. A result below 16, such as 65 Xor 66 = 3,
    ''' gives one hex digit and gets the resource-string prefix before it is appended. An empty key
    ''' makes Mod divide by zero and throw, and empty data returns Nothing.
    ''' </summary>
    Public Function Encrypted(CodeKey As String, ByVal DataIn As String) As String
        Dim Byte1, Byte2, XorByte As Integer
        Dim Hex As String

        ' ** turn data into hex using XOR algorithm
        For index As Long = 1 To Len(DataIn)
            Byte1 = Asc(Mid(DataIn, index, 1))
            Byte2 = Asc(Mid(CodeKey, ((index Mod Len(CodeKey)) + 1), 1))
            XorByte = Byte1 Xor Byte2
            Hex = Conversion.Hex(XorByte)
            If Len(Hex) = 1 Then
                Hex = ResourceStrings.GetString(857912695) & Hex
            End If
            Encrypted = Encrypted & Hex
        Next
    End Function

    ''' <summary>
    ''' Reads DataIn in two-character groups, where group k starts at character 2k-1. Each group is
    ''' joined to a resource-string prefix and parsed by Val. It is then XORed with the key
    ''' character at the same (k Mod key length) + 1 position that Encrypted used. Len/2 is a
    ''' Double, so a 5-character input runs only k = 1 and 2.
    ''' </summary>
    Public Function Decrypted(CodeKey As String, ByVal DataIn As String) As String
        Dim Byte1, Byte2 As Integer

        '** turn data from hex back into string using XOR
        For k As Long = 1 To (Len(DataIn) / 2)
            Byte1 = (Val(ResourceStrings.GetString(857912703) & Mid(DataIn, ((2 * k) - 1), 2)))
            Byte2 = Asc(Mid(CodeKey, ((k Mod Len(CodeKey)) + 1), 1))
            Decrypted = Decrypted & Chr(Byte1 Xor Byte2)
        Next

    End Function

    ''' <summary>
    ''' Clicking replaces the second key with the clipboard text, which is empty when the clipboard
    ''' holds no text, and then shows a confirmation.
    ''' </summary>
    Private Sub PasteIntoSecondKey(sender As Object, e As MouseEventArgs) Handles SecondKeyLabel.MouseClick

        SecondKeyLabel.Text = Clipboard.GetText()
        MsgBox(ResourceStrings.GetString(857912676))
    End Sub

    ''' <summary>
    ''' Same paste as PasteIntoSecondKey, but for the third key.
    ''' </summary>
    Private Sub PasteIntoThirdKey(sender As Object, e As MouseEventArgs) Handles ThirdKeyLabel.MouseClick
        ThirdKeyLabel.Text = Clipboard.GetText()
        MsgBox(ResourceStrings.GetString(857912676))
    End Sub

    Private Sub OnDeriveKeysClick(sender As Object, e As EventArgs) Handles DeriveKeysLabel.Click
        ' Order matters: pass two uses SecondKeyLabel's text, the output of pass one, as its key.
        ' ThirdKeyLabel then becomes the AES and hex XOR key.
        DeriveFirstKey()
        DeriveSecondKey()
        DeriveThirdKey()
        ' Derivation rewrites the labels in place, so a second run would derive from keys that are
        ' already derived. The label stays disabled until OnTrialCheck turns it back on.
        DeriveKeysLabel.Enabled = False
    End Sub

    ''' <summary>
    ''' Passes the trimmed key text and the shift from KeyShiftTextBox to _caesarEngine.codificar.
    ''' CInt throws on non-numeric shift text and rounds a fractional one (2.5 gives 2). Any error
    ''' is shown, and the label keeps its old text.
    ''' </summary>
    Private Sub EncodeFirstKey()
        Try
            FirstKeyLabel.Text = _caesarEngine.codificar(FirstKeyLabel.Text.Trim, CInt(KeyShiftTextBox.Text.Trim))
        Catch ex As Exception
            MessageBox.Show(ex.Message, ResourceStrings.GetString(857908935), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same step for SecondKeyLabel. DeriveSecondKey calls it after its encryption rounds.
    ''' </summary>
    Private Sub EncodeSecondKey()
        Try
            SecondKeyLabel.Text = _caesarEngine.codificar(SecondKeyLabel.Text.Trim, CInt(KeyShiftTextBox.Text.Trim))
        Catch ex As Exception
            MessageBox.Show(ex.Message, ResourceStrings.GetString(857908935), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same step for ThirdKeyLabel, run at the end of DeriveThirdKey.
    ''' </summary>
    Private Sub EncodeThirdKey()
        Try
            ThirdKeyLabel.Text = _caesarEngine.codificar(ThirdKeyLabel.Text.Trim, CInt(KeyShiftTextBox.Text.Trim))
        Catch ex As Exception
            MessageBox.Show(ex.Message, ResourceStrings.GetString(857908935), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same codificar call on PlainTextBox, using TextShiftTextBox for the shift. DecodeOutput
    ''' reads that same box for its Decodificar call.
    ''' </summary>
    Private Sub EncodeOutput()
        Try
            PlainTextBox.Text = _caesarEngine.codificar(PlainTextBox.Text.Trim, CInt(TextShiftTextBox.Text.Trim))
        Catch ex As Exception
            MessageBox.Show(ex.Message, ResourceStrings.GetString(857908935), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs _chainCipher.EncryptString once, keyed by FirstKeyLabel with the size from
    ''' CipherSizeSelector. Errors are only reported, not rethrown, so EncryptWithAes carries on
    ''' with the unchanged text.
    ''' </summary>
    Private Sub ChainEncryptOutput()

        Try

            For index = 1 To 1

                PlainTextBox.Text = _chainCipher.EncryptString(PlainTextBox.Text, FirstKeyLabel.Text, Integer.Parse(CipherSizeSelector.Text))

            Next

        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(857912746), MsgBoxStyle.Information, ResourceStrings.GetString(857908935))
        End Try
    End Sub

    ''' <summary>
    ''' The cipher is built before any stage runs, so if its constructor throws, the text is still
    ''' untouched. Any error in the stages shows a message, and End then stops the whole program.
    ''' </summary>
    Private Sub EncryptWithAes()
        Dim cipher As AesCipher
        Try
            cipher = New AesCipher(AesCipher.KeySize.AES256, ThirdKeyLabel.Text)

            ' Empty text only shows a message; no stage runs, but OnTrialTick has already spent a
            ' trial.
            If PlainTextBox.Text = vbNullString Then
                MsgBox(ResourceStrings.GetString(857912659), MsgBoxStyle.Information, ResourceStrings.GetString(857912635))
            Else
                CompressText()

                PlainTextBox.Text = cipher.Encrypt(PlainTextBox.Text)

                ChainEncryptOutput()
                XorEncryptOutput()
                TransformOutput()
            End If
        Catch fe As Exception

            MsgBox(ResourceStrings.GetString(857912616), MsgBoxStyle.Critical, ResourceStrings.GetString(857908935))
            End
        End Try

    End Sub

    ''' <summary>
    ''' Clearing the box and reassigning the same text drops earlier selection colouring before new
    ''' matches are painted. Each Find selects one match of the resource search string, and the back
    ''' colour applies to that selection.
    ''' </summary>
    Private Sub HighlightMatches()
        Dim position As Integer
        Dim BufferInicial As String = PlainTextBox.Text

        PlainTextBox.Clear()
        PlainTextBox.Text = BufferInicial
        Dim searchText As String
        Try
            searchText = ResourceStrings.GetString(857912695)

            ' With no match, LastIndexOf is -1 and the loop does not run. Each pass moves position
            ' one past the match just found.
            While position <= PlainTextBox.Text.LastIndexOf(searchText)

                PlainTextBox.Find(searchText, position, PlainTextBox.TextLength, RichTextBoxFinds.None)

                PlainTextBox.SelectionBackColor = Color.MediumSpringGreen

                position = PlainTextBox.Text.IndexOf(searchText, position) + 1
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stages run opposite to EncryptWithAes: TransformOutput, pad XOR, chain cipher, AES, then
    ''' FinishDecryption.
    ''' </summary>
    Private Sub DecryptWithAes()
        Dim cipher As AesCipher
        Dim textoCifrado As String = PlainTextBox.Text
        Try
            cipher = New AesCipher(AesCipher.KeySize.AES256, ThirdKeyLabel.Text)

            If PlainTextBox.Text = vbNullString Then
                MsgBox(ResourceStrings.GetString(857912020), MsgBoxStyle.Critical, ResourceStrings.GetString(857908935))
            Else
                TransformOutput()
                XorDecryptOutput()
                ChainDecryptOutput()

                PlainTextBox.Text = cipher.Decrypt(PlainTextBox.Text)

                FinishDecryption()
                ' The pad is cleared only after every stage succeeds. After that, the same cipher
                ' text cannot be decrypted again until a pad is entered, because XorDecryptOutput
                ' rejects an empty pad.
                PadTextBox.Clear()
            End If
        Catch fe As Exception
            ' The text goes back to the cipher text it was, and the program stays open.
            MsgBox(ResourceStrings.GetString(857912616), MsgBoxStyle.Critical, ResourceStrings.GetString(857908935))
            PlainTextBox.Text = textoCifrado
        End Try

    End Sub

    ''' <summary>
    ''' Hex XOR of the text with ThirdKeyLabel. DecryptText calls Decrypted with the same key.
    ''' </summary>
    Private Sub EncryptText()
        PlainTextBox.Text = Encrypted(ThirdKeyLabel.Text, PlainTextBox.Text)

    End Sub

    Private Sub DecryptText()
        PlainTextBox.Text = Decrypted(ThirdKeyLabel.Text, PlainTextBox.Text)

    End Sub

    ''' <summary>
    ''' Feeds the text into a TextExtractor set up from the form's encoding, passphrase and
    ''' prefix/suffix options. The text is then replaced by the extractor's EncodedText, and the
    ''' sizes and ratio are reported.
    ''' </summary>
    Private Sub CompressText()
        ' Encoding.GetEncoding throws ArgumentException for an unknown name in encodingComboBox.
        Dim extractor As TextExtractor = New TextExtractor(Encoding.GetEncoding(encodingComboBox.Text.ToLower()))

        If useEncryptionCheck.Checked Then
            extractor.SetPassphrase(passphraseBox.Text)
        End If

        If usePrefixSuffixCheck.Checked Then
            extractor.SetPrefix(prefixBox.Text)
            extractor.SetSuffix(suffixBox.Text)
        End If

        extractor.PlainText(PlainTextBox.Text)


        PlainTextBox.Text = extractor.EncodedText()
        uncompressedSizeBox.Text = extractor.InputLength().ToString
        compressedSizeBox.Text = extractor.OutputLength().ToString
        compressionRatioBox.Text = extractor.Ratio().ToString
        ' The bar shows only for ratios above 0 and up to 1. A ratio of 0.42 sets Value to 42,
        ' while 1.3 or 0 hides the bar. Int truncates, so 0.999 gives 99.
        If extractor.Ratio() <= 1 And extractor.Ratio() > 0 Then
            compressionProgressBar.Visible = True
            compressionProgressBar.Maximum = 100
            compressionProgressBar.Value = Int(extractor.Ratio() * 100)
        Else
            compressionProgressBar.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each Encrypt click spends one trial, saved before anything else, even if encryption then
    ''' fails or the text is empty. With trial at 1, the click sets it to 0 and closes the form
    ''' instead of encrypting, and OnFormClosed then ends the program.
    ''' </summary>
    Private Sub OnTrialTick(sender As Object, e As EventArgs) Handles EncryptLabel.Click
        My.Settings.trial -= 1
        My.Settings.Save()
        GetLabel10.Text = My.Settings.trial

        If My.Settings.trial <= 0 Then
            MsgBox(ResourceStrings.GetString(857911994), MsgBoxStyle.Information, ResourceStrings.GetString(857911931))
            Close()
        Else
            ' Disabling blocks another encryption pass over the output until a decryption
            ' re-enables the label.
            EncryptLabel.Enabled = False
            EncryptWithAes()
        End If
    End Sub

    ''' <summary>
    ''' Reads the same TextShiftTextBox value that EncodeOutput uses.
    ''' </summary>
    Private Sub DecodeOutput()
        Try
            PlainTextBox.Text = _caesarEngine.Decodificar(PlainTextBox.Text.Trim, CInt(TextShiftTextBox.Text.Trim))
        Catch ex As Exception
            MessageBox.Show(ex.Message, ResourceStrings.GetString(857908935), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Calls DecryptString with the same FirstKeyLabel key and size as ChainEncryptOutput. Errors
    ''' are only shown, so DecryptWithAes goes on to the AES step with text this layer left
    ''' unchanged.
    ''' </summary>
    Private Sub ChainDecryptOutput()

        Try

            For index = 1 To 1

                PlainTextBox.Text = _chainCipher.DecryptString(PlainTextBox.Text, FirstKeyLabel.Text, Integer.Parse(CipherSizeSelector.Text))

            Next

        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(857912746), MsgBoxStyle.Information, ResourceStrings.GetString(857908935))
        End Try
    End Sub

    ''' <summary>
    ''' Builds a TextExtractor from the same controls CompressText reads, so the options set at
    ''' decrypt time are the ones applied. Only the uncompressed size box is updated and the bar is
    ''' reset. The compressed size and ratio boxes keep their last values.
    ''' </summary>
    Private Sub FinishDecryption()
        Dim extractor As TextExtractor = New TextExtractor(Encoding.GetEncoding(encodingComboBox.Text.ToLower()))

        If useEncryptionCheck.Checked Then
            extractor.SetPassphrase(passphraseBox.Text)
        End If

        If usePrefixSuffixCheck.Checked Then
            extractor.SetPrefix(prefixBox.Text)
            extractor.SetSuffix(suffixBox.Text)
        End If

        extractor.EncodedText(PlainTextBox.Text)

        PlainTextBox.Text = extractor.PlainText()
        uncompressedSizeBox.Text = extractor.InputLength().ToString
        compressionProgressBar.Value = 0

    End Sub

    ''' <summary>
    ''' Spends one trial per Decrypt click, just as OnTrialTick does, and closes the form when the
    ''' count reaches 0.
    ''' </summary>
    Private Sub OnTrialCheck(sender As Object, e As EventArgs) Handles DecryptLabel.Click
        My.Settings.trial -= 1
        My.Settings.Save()
        GetLabel10.Text = My.Settings.trial

        If My.Settings.trial <= 0 Then
            MsgBox(ResourceStrings.GetString(857911994), MsgBoxStyle.Information, ResourceStrings.GetString(857911931))
            Close()
        Else
            DecryptWithAes()
            ' Encrypt is re-enabled only after a decryption, since OnDeriveKeysClick disables it.
            DeriveKeysLabel.Enabled = True
            EncryptLabel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The values are not zero-padded: at 09:05:07 the labels read 9, 5 and 7.
    ''' </summary>
    Private Sub UpdateClock(sender As Object, e As EventArgs) Handles RefreshTimer.Tick

        HourLabel.Text = Hour(TimeOfDay)

        MinuteLabel.Text = Minute(TimeOfDay)
        SecondLabel.Text = Second(TimeOfDay)

    End Sub

    ''' <summary>
    ''' A TextBox target loses its text, and any other control loses its background image, before
    ''' the visibility changes.
    ''' </summary>
    Private Sub SetControlVisibility(target As Control, makeVisible As Boolean)

        If TypeOf target Is TextBox Then
            target.ResetText()
        Else
            target.BackgroundImage = Nothing
        End If

        target.Visible = makeVisible

    End Sub

    ''' <summary>
    ''' Only the first dropped file is read; any others are ignored. Its extension, with the leading
    ''' dot that Path.GetExtension returns, must be in _allowedExtensions. Errors from
    ''' File.ReadAllText are not caught here.
    ''' </summary>
    Private Sub OnFileDrop(sender As Object, e As DragEventArgs) Handles PlainTextBox.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            Dim droppedFile As Object = (CType(e.Data.GetData(DataFormats.FileDrop), String()))(0)

            If droppedFile.Length <> 0 Then
                Dim ext As Object = Path.GetExtension(droppedFile)
                If _allowedExtensions.Contains(ext) Then
                    PlainTextBox.Text = File.ReadAllText(droppedFile)

                Else
                    MessageBox.Show(ResourceStrings.GetString(857911899), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                End If
            End If



        End If
    End Sub

    ''' <summary>
    ''' Copy is offered only for file drops, which lets OnFileDrop receive them.
    ''' </summary>
    Private Sub OnFileDragEnter(sender As Object, e As DragEventArgs) Handles PlainTextBox.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Timers start first. Fonts are applied and the three keys generated before the trial count is
    ''' shown.
    ''' </summary>
    Private Sub InitializeForm(sender As Object, e As EventArgs) Handles MyBase.Load
        ClockFontTimer.Start()
        KeyFontTimer.Start()

        ApplyFonts()

        GenerateFirstKey()

        GenerateSecondKey()

        GenerateThirdKey()

        ShowTrialDays()

        Me.Icon = My.Resources.AppIcon

    End Sub

    Private Sub ShowTrialDays()
        GetLabel10.Text = My.Settings.trial
    End Sub

    ''' <summary>
    ''' Same clipboard paste as PasteIntoSecondKey, for the first key used by the chain cipher.
    ''' </summary>
    Private Sub PasteIntoFirstKey(sender As Object, e As MouseEventArgs) Handles FirstKeyLabel.MouseClick
        FirstKeyLabel.Text = Clipboard.GetText()
        MsgBox(ResourceStrings.GetString(857912676))
    End Sub

    ''' <summary>
    ''' Fonts come from EmbeddedFonts, at 72 points for the status label and 22 for the other
    ''' labels.
    ''' </summary>
    Private Sub ApplyFonts()
        StatusLabel.Font = EmbeddedFonts.CreateFont(72, Drawing.FontStyle.Regular)
        KeyLabel.Font = EmbeddedFonts.CreateFont(22, Drawing.FontStyle.Regular)
        HintLabel.Font = EmbeddedFonts.CreateFont(22, Drawing.FontStyle.Regular)
        IvLabel.Font = EmbeddedFonts.CreateFont(22, Drawing.FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' End stops the whole process, so Close calls made when the trial runs out also exit the
    ''' program.
    ''' </summary>
    Private Sub OnFormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        End
    End Sub

    ''' <summary>
    ''' Same checks and file reading as OnFileDrop, declared without a Handles clause.
    ''' </summary>
    Private Sub OnFileDropRead(sender As Object, e As DragEventArgs)


        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            Dim droppedFile As Object = (CType(e.Data.GetData(DataFormats.FileDrop), String()))(0)

            If droppedFile.Length <> 0 Then

                Dim ext As Object = Path.GetExtension(droppedFile)

                If _allowedExtensions.Contains(ext) Then
                    PlainTextBox.Text = File.ReadAllText(droppedFile)
                Else
                    MessageBox.Show(ResourceStrings.GetString(857911899), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same effect choice as OnFileDragEnter, also declared without a Handles clause.
    ''' </summary>
    Private Sub OnFileDragEnterRead(sender As Object, e As DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Combines two symbol strings position by position through xorfunction. stringb must be at
    ''' least as long as stringa, or indexing past its end throws. code starts as Nothing, so an
    ''' empty stringa returns Nothing rather than an empty string.
    ''' </summary>
    Public Function xorcode(stringa As String, stringb As String) As String
        Dim code As String

        Dim indexb As Integer = 0
        Dim a As Char
        Dim b As Char

        For Each a In stringa
            b = stringb(indexb)
            code += xorfunction(a, b)
            indexb += 1
        Next
        Return code
    End Function
    ''' <summary>
    ''' Returns '0' when both symbols equal the same one of two resource strings, and '1' when they
    ''' are one of each. Any other symbol shows a message, and End terminates the program instead of
    ''' throwing.
    ''' </summary>
    Public Function xorfunction(a As Char, b As Char) As Char

        If a = ResourceStrings.GetString(857912695) And b = ResourceStrings.GetString(857912695) Then
            Return "0"c
        ElseIf a = ResourceStrings.GetString(857911846) And b = ResourceStrings.GetString(857911846) Then
            Return "0"c
        ElseIf a = ResourceStrings.GetString(857912695) And b = ResourceStrings.GetString(857911846) Then
            Return "1"c
        ElseIf a = ResourceStrings.GetString(857911846) And b = ResourceStrings.GetString(857912695) Then
            Return "1"c
        Else
            xorfunction = "e"c
            MsgBox(ResourceStrings.GetString(857911854), MsgBoxStyle.Information, ResourceStrings.GetString(857908806))
            End
        End If

    End Function
    ''' <summary>
    ''' Each character is '0' or '1', taken from the low bit of one byte from the system random
    ''' generator. A length of 0 returns the empty string at once.
    ''' </summary>
    Public Function createpad(ByVal length As Integer) As String
        Dim Rand As RandomNumberGenerator = RandomNumberGenerator.Create()
        Dim bit(0) As Byte
        Dim pad As String = String.Empty
        While Not pad.Length = length
            Rand.GetBytes(bit)
            pad &= (bit(0) And 1)
        End While
        Return pad
    End Function
    ''' <summary>
    ''' xorcode reads one pad symbol per symbol of calculoxor, so the pad must be at least as long
    ''' as calculoxor.
    ''' </summary>
    Private Sub XorEncryptOutput()
        Dim calculoxor As String = TextToBinary(PlainTextBox.Text)

        If PadTextBox.TextLength < calculoxor.Length Then
            ' Ten pad symbols per character, matching the ten-character groups BinaryToText reads.
            ' 30 characters get a 300-symbol pad. A pad already in PadTextBox is reused when it is
            ' long enough for the text.
            PadTextBox.Text = createpad(PlainTextBox.TextLength * 10)
        End If
        PlainTextBox.Text = xorcode(calculoxor, PadTextBox.Text)
    End Sub
    Private Sub XorDecryptOutput()
        ' If the pad is missing or too short, the XOR layer cannot be undone: the message is
        ' followed by an exception, and DecryptWithAes stops and puts the cipher text back.
        If PadTextBox.Text = String.Empty Then
            MessageBox.Show(ResourceStrings.GetString(857908935))
            Throw New InvalidOperationException(ResourceStrings.GetString(857908935))
        Else
            ' The text and pad lengths are compared because xorcode indexes one pad symbol for
            ' each text symbol.
            If PlainTextBox.TextLength > PadTextBox.TextLength Then
                MessageBox.Show(ResourceStrings.GetString(857911832))
                Throw New InvalidOperationException(ResourceStrings.GetString(857911832))
            Else
                PlainTextBox.Text = xorcode(PlainTextBox.Text, PadTextBox.Text)
                PlainTextBox.Text = BinaryToText(PlainTextBox.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes characters matching the resource regex, then reads ten-character base-2 groups as
    ''' one byte each. A group above 255 makes Convert.ToByte throw. The bytes are decoded as ASCII,
    ''' so values above 127 do not come back as their original characters.
    ''' </summary>
    Private Function BinaryToText(ByVal codexor As String) As String
        Dim bytecode As Byte()
        Dim data As String = Regex.Replace(codexor, ResourceStrings.GetString(857912314), String.Empty)
        ' data.Length / 10 is a Double that is converted for the upper bound. 300 symbols give an
        ' upper bound of 29, so 30 bytes.
        bytecode = New Byte(data.Length / 10 - 1) {}
        For i As Integer = 0 To bytecode.Length - 1
            bytecode(i) = Convert.ToByte(data.Substring(i * 10, 10), 2)
        Next
        Return Encoding.ASCII.GetString(bytecode)
    End Function

End Class
