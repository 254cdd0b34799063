' These xUnit tests cover the file window. Each one chooses a file by clicking its box and
' answering the file dialog, sets the password pair and presses a button, then checks which files
' exist and how many boxes opened. Each file goes into its own new temp folder, so its path and
' the paths derived from it are predictable.
Imports System.IO
Imports Aes_Hacker_Edition

Public Class Form2Tests
    Private Shared Function OpenFileWindow() As Form2
        TestWindows.Main().FileWindowMenuItem.PerformClick()
        ' Single throws unless exactly one file window is open.
        Return Application.OpenForms.OfType(Of Form2)().Single()
    End Function

    Private Shared Function NewFile(ByVal name As String, ByVal bytes As Byte()) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, name), bytes)
        Return Path.Combine(folder, name)
    End Function

    <Fact>
    Public Sub EncryptThenDecryptAFileGivesTheSameBytes()
        Dim window As Form2 = OpenFileWindow()
        Assert.All(New Control() {window.txtFileToEncrypt, window.EncryptButton, window.DecryptFileBox, window.DecryptButton}, Sub(c) Assert.Same(window, c.FindForm()))
        ' VB gives the upper bound, so this array holds 10001 bytes; seed 7 makes them the same on
        ' every run.
        Dim bytes(10000) As Byte
        Dim random As New Random(7)
        random.NextBytes(bytes)
        Dim original As String = NewFile("datos.bin", bytes)

        TestWindows.Answering(Sub() TestWindows.Raise(window.txtFileToEncrypt, "OnMouseClick", TestWindows.LeftClick()), original)
        Dim sealed As String = window.DestinationEncryptBox.Text
        ' The dot in "datos.bin" becomes "_", followed by four lowercase letters and ".aes".
        Assert.Matches("datos_bin[a-z]{4}\.aes$", sealed)
        window.EncryptPasswordBox.Text = "senha"
        window.ConfirmEncryptPasswordBox.Text = "senha"
        Assert.Equal(1, TestWindows.Answering(Sub() window.EncryptButton.PerformClick()))
        Assert.True(File.Exists(sealed))
        Assert.NotEqual(bytes, File.ReadAllBytes(sealed))

        ' Choosing the sealed file proposes the original path as the decrypt destination.
        TestWindows.Answering(Sub() TestWindows.Raise(window.DecryptFileBox, "OnMouseClick", TestWindows.LeftClick()), sealed)
        Assert.Equal(original, window.DecryptDestinationBox.Text)
        window.DecryptPasswordBox.Text = "senha"
        window.ConfirmDecryptPasswordBox.Text = "otra"
        ' A mismatched confirmation opens one box, writes nothing and empties the password box.
        Assert.Equal(1, TestWindows.Answering(Sub() window.DecryptButton.PerformClick()))
        Assert.False(File.Exists(original))
        Assert.Empty(window.DecryptPasswordBox.Text)

        window.DecryptPasswordBox.Text = "errada"
        window.ConfirmDecryptPasswordBox.Text = "errada"
        ' Matching but wrong passwords open one box, write no output file and keep the sealed
        ' file.
        Assert.Equal(1, TestWindows.Answering(Sub() window.DecryptButton.PerformClick()))
        Assert.False(File.Exists(original))
        Assert.True(File.Exists(sealed))

        window.DecryptPasswordBox.Text = "senha"
        window.ConfirmDecryptPasswordBox.Text = "senha"
        Assert.Equal(1, TestWindows.Answering(Sub() window.DecryptButton.PerformClick()))
        Assert.Equal(bytes, File.ReadAllBytes(original))
    End Sub

    <Fact>
    Public Sub EncryptWithAWrongConfirmationWritesNothing()
        Dim window As Form2 = OpenFileWindow()
        Dim original As String = NewFile("nota.txt", {1, 2, 3})
        TestWindows.Answering(Sub() TestWindows.Raise(window.txtFileToEncrypt, "OnMouseClick", TestWindows.LeftClick()), original)
        window.EncryptPasswordBox.Text = "senha"
        window.ConfirmEncryptPasswordBox.Text = "outra"
        ' A mismatched confirmation on encrypt opens no box, writes nothing and keeps the
        ' original.
        Assert.Equal(0, TestWindows.Answering(Sub() window.EncryptButton.PerformClick()))
        Assert.False(File.Exists(window.DestinationEncryptBox.Text))
        Assert.True(File.Exists(original))
    End Sub

    <Fact>
    Public Sub EncryptOrDecryptWithNoFileChosenOnlyReportsIt()
        ' In a new window with no file chosen, each button only opens one box.
        Using window As New Form2()
            window.Show()
            Assert.Equal(1, TestWindows.Answering(Sub() window.EncryptButton.PerformClick()))
            Assert.Equal(1, TestWindows.Answering(Sub() window.DecryptButton.PerformClick()))
        End Using
    End Sub
End Class
