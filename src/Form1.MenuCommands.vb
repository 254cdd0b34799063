' Menu and timer handlers for the main window. They save and load the key labels, the text box and
' the pad box as line-based text files, move text through the clipboard, apply fonts once from two
' timers, and run two reversible encryption pipelines over PlainTextBox. The pipeline stages share
' state only through PlainTextBox.Text, which each stage reads and overwrites in turn, and through
' ThirdKeyLabel.Text, which keys AesCipher on both sides. Each decrypt handler runs its stages in
' the reverse order of its encrypt handler and keeps the incoming text so a failure can put it
' back. The file writers and AbrirToolStripMenuItem_Click agree on a layout counted in lines, so
' the number of breaks written between fields matters.
Imports System.IO
Imports System.Text
Imports elparanoico


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Turns each character into its ASCII byte and appends that byte in base 2, left-padded with
    ''' zeros to ten digits, with no separator. For example, 'A' (65) gives 1000001, padded to
    ''' 0001000001, so a two-character string yields twenty digits. The ASCII encoder turns
    ''' characters outside ASCII into '?' before conversion.
    ''' </summary>
    Private Function TextToBinary(ByVal str As String) As String
        Dim sb As New StringBuilder
        Dim tbt() As Byte = System.Text.Encoding.ASCII.GetBytes(str)
        For i As Integer = 0 To tbt.Length - 1
            Dim b As Byte = tbt(i)
            sb.Append(Convert.ToString(b, 2).PadLeft(10, "0"c))
        Next
        TextToBinary = sb.ToString
    End Function

    ''' <summary>
    ''' Writes the same full layout as SalvarToolStripMenuItem_Click. A second dialog then writes
    ''' only the first header and FirstKeyLabel, and it opens even when the first dialog is
    ''' cancelled.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAndExportMenuItem.Click

        Dim result As DialogResult = SaveDialog.ShowDialog()

        If (result = DialogResult.OK) Then


            Dim w As StreamWriter
            ' False overwrites an existing file instead of appending, so each save replaces the
            ' whole file.
            w = New StreamWriter(SaveDialog.FileName, False)
            w.Write(ResourceStrings.uc(857912302))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(FirstKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912266))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(SecondKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912214))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ThirdKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912178))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PlainTextBox.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912174))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PadTextBox.Text)
            ' Close flushes the buffered text to disk; until then the writes may sit only in
            ' memory.
            w.Close()
        End If

        Dim result1 As DialogResult = ExportDialog.ShowDialog()

        If (result1 = DialogResult.OK) Then


            Dim w As StreamWriter
            ' Also opened with False, so an existing export file is replaced and holds nothing but
            ' the first header and FirstKeyLabel.
            w = New StreamWriter(ExportDialog.FileName, False)
            w.Write(ResourceStrings.uc(857912302))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(FirstKeyLabel.Text)
            w.Close()
        End If


    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyMenuItem.Click
        ' In Visual Basic, a string compared with Nothing counts as equal when it is empty, so
        ' this branch catches an empty box as well.
        If PlainTextBox.Text = Nothing Then
            MsgBox(ResourceStrings.uc(857912155))

        Else
            ' The whole text is copied first. Clipboard.SetText rejects an empty string, and the
            ' check above keeps that case from reaching it.
            Clipboard.Clear()
            Clipboard.SetText(PlainTextBox.Text)


            MsgBox(ResourceStrings.uc(857912123), MsgBoxStyle.Information, ResourceStrings.uc(857908806))
        End If

        ' Runs after the block above whatever its outcome. With a selection, the clipboard ends up
        ' holding just the selected part and the confirmation box appears twice. With an empty box
        ' the selection is empty too, so this block is skipped.
        If PlainTextBox.SelectedText <> String.Empty Then

            Clipboard.SetText(PlainTextBox.SelectedText)

            MsgBox(ResourceStrings.uc(857912123), MsgBoxStyle.Information, ResourceStrings.uc(857908806))
        End If
    End Sub

    Private Sub PegarToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PasteMenuItem.Click

        ' Only plain text data is accepted. Assigning to SelectedText replaces the current
        ' selection, or inserts at the caret when nothing is selected.
        Dim iData As IDataObject = Clipboard.GetDataObject()
        If iData.GetDataPresent(DataFormats.Text) Then
            PlainTextBox.SelectedText = CStr(iData.GetData(DataFormats.Text))



        Else

            MsgBox(ResourceStrings.uc(857912087))

        End If


    End Sub

    Private Sub LimparTudoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearLabel.Click


        ' Empties both boxes and resets the progress bar; the three key labels keep their values.
        PlainTextBox.Clear()
        PadTextBox.Clear()
        compressionProgressBar.Value = 0
        EncryptLabel.Enabled = True


    End Sub

    ''' <summary>
    ''' End stops the process at once, so form closing events do not run and nothing is saved.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitMenuItem.Click

        End

    End Sub

    ''' <summary>
    ''' Each value follows its header after blank lines. The values land on fixed lines:
    ''' FirstKeyLabel on 4, SecondKeyLabel on 10, ThirdKeyLabel on 15, PlainTextBox on 21 and
    ''' PadTextBox on 26. AbrirToolStripMenuItem_Click reads them from those lines. A line break
    ''' inside any value shifts every later field.
    ''' </summary>
    Private Sub SalvarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveMenuItem.Click


        Dim result As DialogResult = SaveDialog.ShowDialog()

        If (result = DialogResult.OK) Then


            Dim w As StreamWriter
            w = New StreamWriter(SaveDialog.FileName, False)
            w.Write(ResourceStrings.uc(857912302))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(FirstKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912266))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(SecondKeyLabel.Text)
            ' Only two breaks here, unlike the three before the other headers, which is why the
            ' reader skips four lines rather than five before the third value.
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912214))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ThirdKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912178))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PlainTextBox.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912174))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PadTextBox.Text)
            w.Close()
        End If

    End Sub

    ''' <summary>
    ''' Same layout as SalvarToolStripMenuItem_Click up to ThirdKeyLabel, but without the
    ''' PlainTextBox header and value.
    ''' </summary>
    Private Sub SalvarToolStripMenuItem1_Click(sender As Object, e As EventArgs)


        Dim result As DialogResult = SaveDialog.ShowDialog()

        If (result = DialogResult.OK) Then


            Dim w As StreamWriter
            w = New StreamWriter(SaveDialog.FileName, False)
            w.Write(ResourceStrings.uc(857912302))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(FirstKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912266))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(SecondKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912214))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ThirdKeyLabel.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912174))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PadTextBox.Text)
            w.Close()
        End If

    End Sub

    Private Sub AbrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenKeysAndTextMenuItem.Click

        Dim result As DialogResult = OpenDialog.ShowDialog()

        If (result = DialogResult.OK) Then


            Dim r As StreamReader
            ' Fields are picked by counting lines. The reader skips three lines before the first
            ' value, then five, four, five and four, matching the layout written by
            ' SalvarToolStripMenuItem_Click.
            r = New StreamReader(OpenDialog.FileName)
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            ' ReadLine returns one line only, so a value saved with line breaks comes back cut to
            ' its first line. Past the end of the file it returns Nothing, which leaves the later
            ' boxes empty.
            FirstKeyLabel.Text = r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            SecondKeyLabel.Text = r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            ThirdKeyLabel.Text = r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            PlainTextBox.Text = r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            r.ReadLine()
            PadTextBox.Text = r.ReadLine()
            r.Close()
        End If

    End Sub

    Private Sub AlterarFontsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClockFontTimer.Tick

        ' Runs on a tick of ClockFontTimer; all six clock labels get the same 22-point regular
        ' font.
        HourLabel.Font = FontResources.GetFont(22, FontStyle.Regular)
        MinuteLabel.Font = FontResources.GetFont(22, FontStyle.Regular)

        SecondLabel.Font = FontResources.GetFont(22, FontStyle.Regular)
        CounterLabel.Font = FontResources.GetFont(22, FontStyle.Regular)

        NonceLabel.Font = FontResources.GetFont(22, FontStyle.Regular)
        GenerateKeysLabel.Font = FontResources.GetFont(22, FontStyle.Regular)
        ' Stopping the timer here makes the handler run once for each Start of ClockFontTimer.
        ClockFontTimer.Stop()


    End Sub

    Private Sub EditorToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub RestaurarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreMenuItem.Click

        ' My.Forms returns the default instance of Form1 and creates a new one if it has not been
        ' created yet or has been disposed.
        My.Forms.Form1.Show()
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub RichTextBox2_KeyDown(sender As Object, e As KeyEventArgs)
        'desativado.
        Dim blnCtrlSuppressed As Integer
        ' When attached to a KeyDown event, this blocks Ctrl+C and Ctrl+V by setting
        ' SuppressKeyPress. The Integer flag only carries the decision to the next statement.
        If e.Control AndAlso (e.KeyCode = Keys.V OrElse e.KeyCode = Keys.C) Then
            blnCtrlSuppressed = 1
        Else : blnCtrlSuppressed = 0
        End If

        If blnCtrlSuppressed <> 0 Then e.SuppressKeyPress = True
    End Sub

    Private Sub ÚltimaFraseToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SalvarTextoCriptografadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles saveEncryptedTextMenuItem.Click

        Dim result As DialogResult = SaveDialog.ShowDialog()

        If (result = DialogResult.OK) Then


            Dim w As StreamWriter
            w = New StreamWriter(SaveDialog.FileName, False)

            w.Write(ResourceStrings.uc(857912178))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PlainTextBox.Text)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Close()
        End If

    End Sub

    Private Sub SalvarHexToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavePadMenuItem.Click

        Dim result As DialogResult = SaveDialog.ShowDialog()

        If (result = DialogResult.OK) Then


            Dim w As StreamWriter
            w = New StreamWriter(SaveDialog.FileName, False)


            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(ResourceStrings.uc(857912174))
            w.Write(Environment.NewLine)
            w.Write(Environment.NewLine)
            w.Write(PadTextBox.Text)
            w.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each character is looked up in the table built from itself. In effect, control codes 0–31
    ''' stay as they are, printable codes 32–126 become 158 minus the code ('A', 65, becomes ']',
    ''' 93), and codes 127 and above match no index and are dropped. The mapping is its own inverse,
    ''' so MappedDecryptMenuItem_Click runs this same routine to undo MappedEncryptMenuItem_Click.
    ''' Dropped characters cannot be restored.
    ''' </summary>
    Private Sub TransformOutput()
        Dim chars As String = PlainTextBox.Text
        ' One lookup table per character, each built by getLayer from that same character.
        Dim x(chars.Length - 1)() As Char

        For i As Integer = 0 To chars.Length - 1
            x(i) = getLayer(chars(i))
        Next
        Dim layerIndex As Integer = 0
        Dim sb As New StringBuilder
        ' Iterates the same string as chars, so layerIndex stays equal to the position of c and
        ' each lookup uses the table built from c itself. The wrap back to zero only triggers
        ' after the last character.
        For Each c As Char In PlainTextBox.Text
            ' Only indices 0 to 126 are searched. The first match wins, and a character with no
            ' match appends nothing.
            For i As Integer = 0 To 126
                If x(layerIndex)(i) = c Then
                    sb.Append(ChrW(i))
                    Exit For
                End If
            Next
            layerIndex += 1
            If layerIndex = chars.Length Then layerIndex = 0
        Next
        PlainTextBox.Text = sb.ToString
        ' The result also goes on the clipboard, so both mapped handlers leave their mapped or
        ' unmapped text there.
        Clipboard.SetDataObject(sb.ToString)
    End Sub
    ''' <summary>
    ''' Builds a 128-entry table. Indices 0 to 31 map to themselves; from 32 up, index j holds j
    ''' plus the offset's code while that stays under 127, and 158 minus j otherwise. For offset 'A'
    ''' (65), index 32 holds 'a' (97) and index 62 holds '`' (96). Index 127 always holds ChrW(31),
    ''' but TransformOutput never searches it.
    ''' </summary>
    Private Function getLayer(ByVal offset As Char) As Char()
        Dim n(127) As Char
        For j As Integer = 0 To 31
            n(j) = ChrW(j)
        Next

        For j As Integer = 32 To 127
            If j + AscW(offset) < 127 Then
                n(j) = ChrW(j + AscW(offset))
            Else
                n(j) = ChrW(127 - j + 31)
            End If
        Next
        Return n
    End Function

    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        'nada
    End Sub

    Private Sub ReopçõesToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        'nada
    End Sub


    Private Sub ColorirTextoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        'nada
    End Sub

    Private Sub AlterarFonteTextoCriptografadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeyFontTimer.Tick

        ' Runs on a tick of KeyFontTimer: the action labels get size 26, the three key labels size
        ' 12 and DeriveKeysLabel size 28.
        EncryptLabel.Font = FontResources.GetFont(26, FontStyle.Regular)
        ClearLabel.Font = FontResources.GetFont(26, FontStyle.Regular)
        DecryptLabel.Font = FontResources.GetFont(26, FontStyle.Regular)
        FirstKeyLabel.Font = FontResources.GetFont(12, FontStyle.Regular)
        SecondKeyLabel.Font = FontResources.GetFont(12, FontStyle.Regular)
        ThirdKeyLabel.Font = FontResources.GetFont(12, FontStyle.Regular)
        DeriveKeysLabel.Font = FontResources.GetFont(28, FontStyle.Regular)
        ' Stopping the timer makes this a one-shot font setup for each Start.
        KeyFontTimer.Stop()
    End Sub


    ''' <summary>
    ''' ParanoidDecryptMenuItem_Click reverses these layers step for step (2 AES, DecryptText, 2
    ''' chain passes, 3 AES). Changing a count or the order on one side needs the same change on the
    ''' other. Both sides key AesCipher from ThirdKeyLabel.Text, so it must hold the same value when
    ''' decrypting.
    ''' </summary>
    Private Sub ParanoidEncryptMenuItem_Click(sender As Object, e As EventArgs) Handles ParanoidEncryptMenuItem.Click

        'Encriptar
        Try
            ' The cipher is built before the empty check, so a failure while building it from
            ' ThirdKeyLabel.Text goes to the Catch below.
            Dim cipher As New AesCipher(AesCipher.KeySize.AES256, ThirdKeyLabel.Text)
            If PlainTextBox.Text = Nothing Then

                MsgBox(ResourceStrings.uc(857912659), MsgBoxStyle.Information, ResourceStrings.uc(857912635))

            Else

                ' CompressText runs before any cipher layer; the decrypt side calls
                ' FinishDecryption at the matching last position.
                CompressText()

                For i As Integer = 1 To 3

                    ' Each round feeds on the previous round's output, so three rounds here need
                    ' three Decrypt calls with the same key.
                    PlainTextBox.Text = cipher.Encrypt(PlainTextBox.Text)

                Next


                For i As Integer = 1 To 2

                    ChainEncryptOutput()

                Next

                EncryptText()

                For i As Integer = 1 To 2

                    PlainTextBox.Text = cipher.Encrypt(PlainTextBox.Text)
                Next

            End If


        Catch ex As Exception

            ' An exception from any layer ends the program through End, and the partly transformed
            ' text is discarded with it.
            MsgBox(ResourceStrings.uc(857912616), MsgBoxStyle.Critical, ResourceStrings.uc(857908935))
            End

        End Try

    End Sub

    Private Sub ParanoidDecryptMenuItem_Click(sender As Object, e As EventArgs) Handles ParanoidDecryptMenuItem.Click

        'Descriptar
        Dim textoCifrado As String = PlainTextBox.Text

        ' textoCifrado was taken before any stage changed the box, so the Catch can restore it.
        Try

            Dim cipher As New AesCipher(AesCipher.KeySize.AES256, ThirdKeyLabel.Text)
            If PlainTextBox.Text = Nothing Then

                MsgBox(ResourceStrings.uc(857912020), MsgBoxStyle.Critical, ResourceStrings.uc(857908935))

            Else


                ' The last two AES rounds of the encrypt side are undone first, because they were
                ' applied last.
                For i As Integer = 1 To 2
                    PlainTextBox.Text = cipher.Decrypt(PlainTextBox.Text)
                Next

                ' DecryptText sits between the AES and chain layers, where EncryptText sits on the
                ' encrypt side.
                DecryptText()

                For i As Integer = 1 To 2

                    ChainDecryptOutput()

                Next

                ' Undoes the three AES rounds that followed CompressText when encrypting.
                For i As Integer = 1 To 3

                    PlainTextBox.Text = cipher.Decrypt(PlainTextBox.Text)

                Next
                FinishDecryption()

            End If

        Catch ex As Exception
            ' The text goes back to the cipher text it was, and the program stays open.
            MsgBox(ResourceStrings.uc(857912616), MsgBoxStyle.Critical, ResourceStrings.uc(857908935))
            PlainTextBox.Text = textoCifrado
        End Try


    End Sub

    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs)

        ' TextLength counts the characters in the box, line breaks included.
        TextLengthLabel.Text = CStr(PlainTextBox.TextLength)


    End Sub

    Private Sub AbrirOutroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileWindowMenuItem.Click

        ' Shows the default My.Forms instance of Form2, creating it when needed.
        My.Forms.Form2.Show()
    End Sub

    Private Sub LimparTudoToolStripMenuItem_Click_1(sender As Object, e As EventArgs)

        SessionManager.qd().Reset()

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Lighter pair with MappedDecryptMenuItem_Click: one AES round, one chain pass, then the
    ''' character mapping. MappedDecryptMenuItem_Click undoes them in reverse order and then clears
    ''' PadTextBox.
    ''' </summary>
    Private Sub MappedEncryptMenuItem_Click(sender As Object, e As EventArgs) Handles MappedEncryptMenuItem.Click

        Try
            ' Built before the empty check, as in ParanoidEncryptMenuItem_Click, so a failure here
            ' also ends the program through the Catch.
            Dim cipher As New AesCipher(AesCipher.KeySize.AES256, ThirdKeyLabel.Text)
            If PlainTextBox.Text = Nothing Then

                MsgBox(ResourceStrings.uc(857912659), MsgBoxStyle.Information, ResourceStrings.uc(857912635))

            Else

                ' CompressText comes first, then a single AES round with the ThirdKeyLabel.Text
                ' key.
                CompressText()

                PlainTextBox.Text = cipher.Encrypt(PlainTextBox.Text)

                ChainEncryptOutput()

                ' Any character of code 127 or above in the chain output is dropped here and
                ' cannot be restored by MappedDecryptMenuItem_Click.
                TransformOutput()

            End If


        Catch ex As Exception

            MsgBox(ResourceStrings.uc(857912616), MsgBoxStyle.Critical, ResourceStrings.uc(857908935))
            End

        End Try
    End Sub

    Private Sub MappedDecryptMenuItem_Click(sender As Object, e As EventArgs) Handles MappedDecryptMenuItem.Click
        ' Kept before any stage runs so the Catch can put the cipher text back.
        Dim textoCifrado As String = PlainTextBox.Text

        Try

            Dim cipher As New AesCipher(AesCipher.KeySize.AES256, ThirdKeyLabel.Text)
            If PlainTextBox.Text = Nothing Then

                MsgBox(ResourceStrings.uc(857912020), MsgBoxStyle.Critical, ResourceStrings.uc(857908935))

            Else

                ' The mapping is its own inverse, so the same TransformOutput call undoes the last
                ' encrypt step. It also leaves the unmapped intermediate text on the clipboard.
                TransformOutput()
                ChainDecryptOutput()
                PlainTextBox.Text = cipher.Decrypt(PlainTextBox.Text)
                FinishDecryption()
                ' PadTextBox is cleared only on this path, not after
                ' ParanoidDecryptMenuItem_Click.
                PadTextBox.Clear()

            End If

        Catch ex As Exception
            ' The text goes back to the cipher text it was, and the program stays open.
            MsgBox(ResourceStrings.uc(857912616), MsgBoxStyle.Critical, ResourceStrings.uc(857908935))
            PlainTextBox.Text = textoCifrado
        End Try

    End Sub

End Class
