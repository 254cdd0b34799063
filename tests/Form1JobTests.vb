' These xUnit tests drive the shared main window through its clicks, menu items, timer and
' drag-and-drop, then check the controls. TestWindows.Main returns the same window to every test,
' so key rows, clipboard contents and the trial setting carry over between tests. Each test
' therefore sets the controls it relies on first. The numbers asserted on Answering are how many
' boxes or dialogs an action opens, which pins down when the window reports something.
Imports System.IO
Imports Aes_Hacker_Edition

Public Class Form1JobTests
    <Fact>
    Public Sub PasteFromTheClipboardIntoAKeyRow()
        Dim window As Form1 = TestWindows.Main()
        Clipboard.SetText("clave pegada")
        ' A left click on a key row takes the clipboard text and opens exactly one box.
        Assert.Equal(1, TestWindows.Answering(Sub() TestWindows.Raise(window.SecondKeyLabel, "OnMouseClick", TestWindows.LeftClick())))
        Assert.Equal("clave pegada", window.SecondKeyLabel.Text)
    End Sub

    <Fact>
    Public Sub SaveKeysAndTextThenOpenThemBack()
        Dim window As Form1 = TestWindows.Main()
        ' A Guid in "N" format is 32 hex digits, which gives a fresh file name in the temp folder
        ' for each run.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        window.PlainTextBox.Text = "texto guardado"
        window.PadTextBox.Text = "0101"
        Dim keys = {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text}
        window.SaveDialog.FileName = file
        ' SaveDialog.FileName is set beforehand, and saving opens exactly one box.
        Assert.Equal(1, TestWindows.Answering(Sub() window.SaveMenuItem.PerformClick()))
        Assert.True(IO.File.Exists(file))
        ' Everything is cleared before reopening, so the values checked below can only come from
        ' the file.
        window.PlainTextBox.Clear()
        window.PadTextBox.Clear()
        window.FirstKeyLabel.Text = String.Empty
        window.OpenDialog.FileName = file
        Assert.Equal(1, TestWindows.Answering(Sub() window.OpenKeysAndTextMenuItem.PerformClick()))
        ' All three keys come back in their rows, in order.
        Assert.Equal(keys, {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text})
        Assert.Equal("texto guardado", window.PlainTextBox.Text)
        Assert.Equal("0101", window.PadTextBox.Text)
    End Sub

    <Fact>
    Public Sub CopyTheTextThenPasteItBack()
        Dim window As Form1 = TestWindows.Main()
        window.PlainTextBox.Text = "texto copiado"
        ' The selection is empty, yet the whole text is expected on the clipboard.
        window.PlainTextBox.Select(0, 0)
        Assert.Equal(1, TestWindows.Answering(Sub() window.CopyMenuItem.PerformClick()))
        Assert.Equal("texto copiado", Clipboard.GetText())
        window.PlainTextBox.Clear()
        ' Paste opens no box, unlike copy.
        Assert.Equal(0, TestWindows.Answering(Sub() window.PasteMenuItem.PerformClick()))
        Assert.Equal("texto copiado", window.PlainTextBox.Text)
    End Sub
End Class

Public Class Form1MoreJobTests
    <Fact>
    Public Sub GenerateANewKeySetChangesTheThreeRows()
        Dim window As Form1 = TestWindows.Main()
        Dim before = {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text}
        ' The label is disabled first to show that generating a key set turns key derivation back
        ' on.
        window.DeriveKeysLabel.Enabled = False
        TestWindows.Raise(window.GenerateKeysLabel, "OnMouseClick", TestWindows.LeftClick())
        Dim after = {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text}
        For i As Integer = 0 To 2
            Assert.NotEmpty(after(i))
            Assert.NotEqual(before(i), after(i))
        Next
        Assert.True(window.DeriveKeysLabel.Enabled)
    End Sub

    <Fact>
    Public Sub DeriveTheKeysChangesTheThreeRowsOrReportsAMissingMode()
        Dim window As Form1 = TestWindows.Main()
        window.KeyShiftTextBox.Text = "3"
        ' With no cipher size chosen, deriving opens three boxes and leaves all three rows as they
        ' were.
        window.CipherSizeSelector.Text = String.Empty
        Dim before = {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text}
        Assert.Equal(3, TestWindows.Answering(Sub() TestWindows.Raise(window.DeriveKeysLabel, "OnClick", EventArgs.Empty)))
        Assert.Equal(before, {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text})
        window.CipherSizeSelector.Text = "256"
        ' The label is re-enabled by hand, since the step below expects it disabled again after a
        ' successful derivation.
        window.DeriveKeysLabel.Enabled = True
        Assert.Equal(0, TestWindows.Answering(Sub() TestWindows.Raise(window.DeriveKeysLabel, "OnClick", EventArgs.Empty)))
        Dim after = {window.FirstKeyLabel.Text, window.SecondKeyLabel.Text, window.ThirdKeyLabel.Text}
        For i As Integer = 0 To 2
            Assert.NotEqual(before(i), after(i))
        Next
        Assert.False(window.DeriveKeysLabel.Enabled)
    End Sub

    <Fact>
    Public Sub ClockTickWritesTheTime()
        Dim window As Form1 = TestWindows.Main()
        window.HourLabel.Text = "x"
        TestWindows.Raise(window.RefreshTimer, "OnTick", EventArgs.Empty)
        ' The hour, minute and second labels must hold numbers, and the shown time may be up to
        ' one second ahead of or five seconds behind the current time.
        Dim shown As New TimeSpan(CInt(window.HourLabel.Text), CInt(window.MinuteLabel.Text), CInt(window.SecondLabel.Text))
        Assert.InRange((DateTime.Now.TimeOfDay - shown).TotalSeconds, -1, 5)
    End Sub

    <Fact>
    Public Sub DropATextFileLoadsItsText()
        Dim window As Form1 = TestWindows.Main()
        ' The file has no extension and is still loaded as text.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.File.WriteAllText(file, "texto soltado")
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        ' Key state 0 at point 5,5, with every effect allowed and none chosen yet; DragEnter must
        ' pick Copy.
        Dim entering As New DragEventArgs(data, 0, 5, 5, DragDropEffects.All, DragDropEffects.None)
        TestWindows.Raise(window.PlainTextBox, "OnDragEnter", entering)
        Assert.Equal(DragDropEffects.Copy, entering.Effect)
        TestWindows.Raise(window.PlainTextBox, "OnDragDrop", New DragEventArgs(data, 0, 5, 5, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal("texto soltado", window.PlainTextBox.Text)
        window.PlainTextBox.Clear()
        ' Calling the private OnFileDropRead directly with the same data gives the same text as a
        ' drop.
        GetType(Form1).GetMethod("OnFileDropRead", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(window, {window, New DragEventArgs(data, 0, 5, 5, DragDropEffects.Copy, DragDropEffects.Copy)})
        Assert.Equal("texto soltado", window.PlainTextBox.Text)
    End Sub
End Class

Public Class Form1CipherJobTests
    <Fact>
    Public Sub ClearAllEmptiesTextAndPad()
        Dim window As Form1 = TestWindows.Main()
        window.PlainTextBox.Text = "algo"
        window.PadTextBox.Text = "0110"
        ' These are the values ClearLabel must reset: the progress bar to 0 and EncryptLabel back
        ' to enabled.
        window.compressionProgressBar.Value = 40
        window.EncryptLabel.Enabled = False
        TestWindows.Raise(window.ClearLabel, "OnClick", EventArgs.Empty)
        Assert.Empty(window.PlainTextBox.Text)
        Assert.Empty(window.PadTextBox.Text)
        Assert.Equal(0, window.compressionProgressBar.Value)
        Assert.True(window.EncryptLabel.Enabled)
    End Sub

    <Fact>
    Public Sub CharacterMappingUndoesItselfBetweenEncryptAndDecrypt()
        Dim window As Form1 = TestWindows.Main()
        window.encodingComboBox.Text = "utf-8"
        window.CipherSizeSelector.Text = "256"
        window.PlainTextBox.Text = "texto secreto"
        ' With UTF-8 and size 256 chosen, mapped encryption and decryption open no boxes.
        Assert.Equal(0, TestWindows.Answering(Sub() window.MappedEncryptMenuItem.PerformClick()))
        Dim sealed As String = window.PlainTextBox.Text
        Assert.NotEqual("texto secreto", sealed)
        Assert.Equal(0, TestWindows.Answering(Sub() window.MappedDecryptMenuItem.PerformClick()))
        Assert.Equal("texto secreto", window.PlainTextBox.Text)
        ' Decrypting text that is already plain leaves it unchanged; the box count is not checked
        ' here.
        TestWindows.Answering(Sub() window.MappedDecryptMenuItem.PerformClick())
        Assert.Equal("texto secreto", window.PlainTextBox.Text)
    End Sub

    <Fact>
    Public Sub ParanoidEncryptMakesALongerTextAndDecryptKeepsATextItCannotOpen()
        Dim window As Form1 = TestWindows.Main()
        window.encodingComboBox.Text = "utf-8"
        window.CipherSizeSelector.Text = "256"
        window.PlainTextBox.Text = "texto paranoico"
        Assert.Equal(0, TestWindows.Answering(Sub() window.ParanoidEncryptMenuItem.PerformClick()))
        Assert.NotEqual("texto paranoico", window.PlainTextBox.Text)
        Assert.True(window.PlainTextBox.Text.Length > "texto paranoico".Length)
        window.PlainTextBox.Text = "texto paranoico"
        ' Paranoid decryption of text it cannot open shows one box and keeps the text.
        Assert.Equal(1, TestWindows.Answering(Sub() window.ParanoidDecryptMenuItem.PerformClick()))
        Assert.Equal("texto paranoico", window.PlainTextBox.Text)
    End Sub

    <Fact>
    Public Sub EncryptAndDecryptFromTheBottomRowEachSpendOneUse()
        Dim window As Form1 = TestWindows.Main()
        ' The setting is read first so that the checks are relative: each bottom-row click lowers
        ' the trial setting by one, and GetLabel10 shows the new value.
        Dim trial As Integer = Aes_Hacker_Edition.My.MySettings.Default.trial
        window.PlainTextBox.Clear()
        ' Even with empty text, encrypting opens one box and spends a use.
        Assert.Equal(1, TestWindows.Answering(Sub() TestWindows.Raise(window.EncryptLabel, "OnClick", EventArgs.Empty)))
        Assert.Equal(trial - 1, Aes_Hacker_Edition.My.MySettings.Default.trial)
        Assert.Equal((trial - 1).ToString(), window.GetLabel10.Text)
        Assert.False(window.EncryptLabel.Enabled)
        Assert.Equal(1, TestWindows.Answering(Sub() TestWindows.Raise(window.DecryptLabel, "OnClick", EventArgs.Empty)))
        Assert.Equal((trial - 2).ToString(), window.GetLabel10.Text)
        Assert.True(window.EncryptLabel.Enabled)
        window.PlainTextBox.Text = "texto cifrado"
        ' Text that is not cipher text, with either an empty pad or "01", opens two boxes and
        ' stays unchanged.
        For Each pad As String In {"", "01"}
            window.PadTextBox.Text = pad
            Assert.Equal(2, TestWindows.Answering(Sub() TestWindows.Raise(window.DecryptLabel, "OnClick", EventArgs.Empty)))
            Assert.Equal("texto cifrado", window.PlainTextBox.Text)
        Next
    End Sub
End Class
