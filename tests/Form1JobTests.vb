Imports System.IO
Imports Aes_Hacker_Edition

Public Class Form1JobTests
    <Fact>
    Public Sub PasteFromTheClipboardIntoAKeyRow()
        Dim window As Form1 = TestWindows.Main()
        Clipboard.SetText("clave pegada")
        Assert.Equal(1, TestWindows.Answering(Sub() TestWindows.Raise(window.ClipboardLabel, "OnMouseClick", TestWindows.LeftClick())))
        Assert.Equal("clave pegada", window.ClipboardLabel.Text)
    End Sub

    <Fact>
    Public Sub SaveKeysAndTextThenOpenThemBack()
        Dim window As Form1 = TestWindows.Main()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        window.PlainTextBox.Text = "texto guardado"
        window.KeyTextBox.Text = "0101"
        Dim keys = {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text}
        window.SaveDialog.FileName = file
        Assert.Equal(1, TestWindows.Answering(Sub() window.AboutMenuItem.PerformClick()))
        Assert.True(IO.File.Exists(file))
        window.PlainTextBox.Clear()
        window.KeyTextBox.Clear()
        window.ResultLabel.Text = String.Empty
        window.OpenDialog.FileName = file
        Assert.Equal(1, TestWindows.Answering(Sub() window.HelpMenuItem.PerformClick()))
        Assert.Equal(keys, {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text})
        Assert.Equal("texto guardado", window.PlainTextBox.Text)
        Assert.Equal("0101", window.KeyTextBox.Text)
    End Sub

    <Fact>
    Public Sub CopyTheTextThenPasteItBack()
        Dim window As Form1 = TestWindows.Main()
        window.PlainTextBox.Text = "texto copiado"
        window.PlainTextBox.Select(0, 0)
        Assert.Equal(1, TestWindows.Answering(Sub() window.CopyMenuItem.PerformClick()))
        Assert.Equal("texto copiado", Clipboard.GetText())
        window.PlainTextBox.Clear()
        Assert.Equal(0, TestWindows.Answering(Sub() window.EditMenuItem.PerformClick()))
        Assert.Equal("texto copiado", window.PlainTextBox.Text)
    End Sub
End Class

Public Class Form1MoreJobTests
    <Fact>
    Public Sub GenerateANewKeySetChangesTheThreeRows()
        Dim window As Form1 = TestWindows.Main()
        Dim before = {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text}
        window.PreviewLabel.Enabled = False
        TestWindows.Raise(window.InputLabel, "OnMouseClick", TestWindows.LeftClick())
        Dim after = {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text}
        For i As Integer = 0 To 2
            Assert.NotEmpty(after(i))
            Assert.NotEqual(before(i), after(i))
        Next
        Assert.True(window.PreviewLabel.Enabled)
    End Sub

    <Fact>
    Public Sub DeriveTheKeysChangesTheThreeRowsOrReportsAMissingMode()
        Dim window As Form1 = TestWindows.Main()
        window.CipherTextBox.Text = "3"
        window.CipherModeSelector.Text = String.Empty
        Dim before = {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text}
        Assert.Equal(3, TestWindows.Answering(Sub() TestWindows.Raise(window.PreviewLabel, "OnClick", EventArgs.Empty)))
        Assert.Equal(before, {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text})
        window.CipherModeSelector.Text = "256"
        window.PreviewLabel.Enabled = True
        Assert.Equal(0, TestWindows.Answering(Sub() TestWindows.Raise(window.PreviewLabel, "OnClick", EventArgs.Empty)))
        Dim after = {window.ResultLabel.Text, window.ClipboardLabel.Text, window.GetLabel01.Text}
        For i As Integer = 0 To 2
            Assert.NotEqual(before(i), after(i))
        Next
        Assert.False(window.PreviewLabel.Enabled)
    End Sub

    <Fact>
    Public Sub ClockTickWritesTheTime()
        Dim window As Form1 = TestWindows.Main()
        window.OutputLabel.Text = "x"
        TestWindows.Raise(window.RefreshTimer, "OnTick", EventArgs.Empty)
        Dim shown As New TimeSpan(CInt(window.OutputLabel.Text), CInt(window.TagLabel.Text), CInt(window.SaltLabel.Text))
        Assert.InRange((DateTime.Now.TimeOfDay - shown).TotalSeconds, -1, 5)
    End Sub

    <Fact>
    Public Sub DropATextFileLoadsItsText()
        Dim window As Form1 = TestWindows.Main()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.File.WriteAllText(file, "texto soltado")
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        Dim entering As New DragEventArgs(data, 0, 5, 5, DragDropEffects.All, DragDropEffects.None)
        TestWindows.Raise(window.PlainTextBox, "OnDragEnter", entering)
        Assert.Equal(DragDropEffects.Copy, entering.Effect)
        TestWindows.Raise(window.PlainTextBox, "OnDragDrop", New DragEventArgs(data, 0, 5, 5, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal("texto soltado", window.PlainTextBox.Text)
        window.PlainTextBox.Clear()
        GetType(Form1).GetMethod("OnFileDropRead", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(window, {window, New DragEventArgs(data, 0, 5, 5, DragDropEffects.Copy, DragDropEffects.Copy)})
        Assert.Equal("texto soltado", window.PlainTextBox.Text)
    End Sub
End Class

Public Class Form1CipherJobTests
    <Fact>
    Public Sub ClearAllEmptiesTextAndPad()
        Dim window As Form1 = TestWindows.Main()
        window.PlainTextBox.Text = "algo"
        window.KeyTextBox.Text = "0110"
        window.GetProgressBar.Value = 40
        window.DecryptLabel.Enabled = False
        TestWindows.Raise(window.ActionLabel, "OnClick", EventArgs.Empty)
        Assert.Empty(window.PlainTextBox.Text)
        Assert.Empty(window.KeyTextBox.Text)
        Assert.Equal(0, window.GetProgressBar.Value)
        Assert.True(window.DecryptLabel.Enabled)
    End Sub

    <Fact>
    Public Sub CharacterMappingUndoesItselfBetweenEncryptAndDecrypt()
        Dim window As Form1 = TestWindows.Main()
        window.GetComboBox.Text = "utf-8"
        window.CipherModeSelector.Text = "256"
        window.PlainTextBox.Text = "texto secreto"
        Assert.Equal(0, TestWindows.Answering(Sub() window.GetMenuItem07.PerformClick()))
        Dim sealed As String = window.PlainTextBox.Text
        Assert.NotEqual("texto secreto", sealed)
        Assert.Equal(0, TestWindows.Answering(Sub() window.SetMenuItem08.PerformClick()))
        Assert.Equal("texto secreto", window.PlainTextBox.Text)
        TestWindows.Answering(Sub() window.SetMenuItem08.PerformClick())
        Assert.Equal("texto secreto", window.PlainTextBox.Text)
    End Sub

    <Fact>
    Public Sub ParanoidEncryptMakesALongerTextAndDecryptKeepsATextItCannotOpen()
        Dim window As Form1 = TestWindows.Main()
        window.GetComboBox.Text = "utf-8"
        window.CipherModeSelector.Text = "256"
        window.PlainTextBox.Text = "texto paranoico"
        Assert.Equal(0, TestWindows.Answering(Sub() window.GetMenuItem10.PerformClick()))
        Assert.NotEqual("texto paranoico", window.PlainTextBox.Text)
        Assert.True(window.PlainTextBox.Text.Length > "texto paranoico".Length)
        window.PlainTextBox.Text = "texto paranoico"
        Assert.Equal(1, TestWindows.Answering(Sub() window.GetMenuItem11.PerformClick()))
        Assert.Equal("texto paranoico", window.PlainTextBox.Text)
    End Sub

    <Fact>
    Public Sub EncryptAndDecryptFromTheBottomRowEachSpendOneUse()
        Dim window As Form1 = TestWindows.Main()
        Dim trial As Integer = Aes_Hacker_Edition.My.MySettings.Default.trial
        window.PlainTextBox.Clear()
        Assert.Equal(1, TestWindows.Answering(Sub() TestWindows.Raise(window.DecryptLabel, "OnClick", EventArgs.Empty)))
        Assert.Equal(trial - 1, Aes_Hacker_Edition.My.MySettings.Default.trial)
        Assert.Equal((trial - 1).ToString(), window.GetLabel10.Text)
        Assert.False(window.DecryptLabel.Enabled)
        Assert.Equal(1, TestWindows.Answering(Sub() TestWindows.Raise(window.ClearLabel, "OnClick", EventArgs.Empty)))
        Assert.Equal((trial - 2).ToString(), window.GetLabel10.Text)
        Assert.True(window.DecryptLabel.Enabled)
        window.PlainTextBox.Text = "texto cifrado"
        For Each pad As String In {"", "01"}
            window.KeyTextBox.Text = pad
            Assert.Equal(2, TestWindows.Answering(Sub() TestWindows.Raise(window.ClearLabel, "OnClick", EventArgs.Empty)))
            Assert.Equal("texto cifrado", window.PlainTextBox.Text)
        Next
    End Sub
End Class
