' Builds three random keys from the character sets whose checkboxes are ticked and writes them to
' FirstKeyLabel, SecondKeyLabel and ThirdKeyLabel, each KeyLengthInput.Value characters long.
' Every character is picked through RandomIndex. Clicking GenerateKeysLabel runs all three
' generators and then enables DeriveKeysLabel. DeriveFirstKey then encrypts the first key three
' times under the third key. ReverseDisplayedText and RestoreDisplayedText share _currentText, so
' a restore needs an earlier reverse.
Imports System.Threading
Imports System.Text
Imports System.Security.Cryptography
Imports System.ComponentModel


Partial Public Class Form1
    Inherits Form

    Friend WithEvents cipherKeyMenuItem As ToolStripMenuItem
    Friend WithEvents label1Caption As Label
    Friend WithEvents progressGroup As GroupBox
    Friend WithEvents compressionProgressBar As ProgressBar
    Friend WithEvents useEncryptionCheck As CheckBox
    Friend WithEvents passphraseBox As TextBox
    Friend WithEvents compressionRatioBox As TextBox
    Friend WithEvents label3Caption As Label
    Friend WithEvents suffixBox As TextBox
    Friend WithEvents compressedSizeBox As TextBox
    Friend WithEvents usePrefixSuffixCheck As CheckBox
    Friend WithEvents uncompressedSizeBox As TextBox
    Friend WithEvents prefixBox As TextBox
    Friend WithEvents label2Caption As Label
    Friend WithEvents encodingComboBox As ComboBox
    Friend WithEvents saveEncryptedTextMenuItem As ToolStripMenuItem
    Friend WithEvents savePrimaryKeyMenuItem As ToolStripMenuItem
    Friend WithEvents paranoidModeMenuItem As ToolStripMenuItem
    Friend WithEvents aesMenuItem As ToolStripMenuItem
    Friend WithEvents safeModeMenuItem As ToolStripMenuItem
    Friend WithEvents encodeMenuItem As ToolStripMenuItem
    Friend WithEvents decodeMenuItem As ToolStripMenuItem
    Friend WithEvents imageToTextMenuItem As ToolStripMenuItem
    Friend WithEvents encodeMenuItem1 As ToolStripMenuItem
    Friend WithEvents decodeMenuItem1 As ToolStripMenuItem

    ''' <summary>
    ''' Saves the shown text in _currentText before showing it reversed, so "abc" is displayed as
    ''' "cba".
    ''' </summary>
    Private Sub ReverseDisplayedText()
        _currentText = PlainTextBox.Text
        _charBuffer = _currentText.ToCharArray()
        Array.Reverse(_charBuffer)
        Dim New_String As New String(_charBuffer, 0, _charBuffer.Length)
        PlainTextBox.Text = New_String
    End Sub

    ''' <summary>
    ''' Puts back the text saved by ReverseDisplayedText, so "cba" returns to "abc"; it needs that
    ''' call to have run first.
    ''' </summary>
    Private Sub RestoreDisplayedText()
        PlainTextBox.Text = _currentText
        _charBuffer = _currentText.ToCharArray()
        Array.Reverse(_charBuffer)
        Dim New_String As New String(_charBuffer, 0, _charBuffer.Length)
        New_String = PlainTextBox.Text

    End Sub

    ''' <summary>
    ''' Reads four random bytes as an unsigned 32-bit number and takes it modulo count, giving 0 to
    ''' count - 1; a draw of 100 with count 62 gives 38. Callers check for an empty pool first,
    ''' since modulo zero throws.
    ''' </summary>
    Private Shared Function RandomIndex(count As Integer) As Integer
        Using rng As New RNGCryptoServiceProvider()
            Dim bytes(3) As Byte
            rng.GetBytes(bytes)
            Return CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(count))
        End Using
    End Function

    ''' <summary>
    ''' Unlike the other two generators, this one also adds the symbol set to the pool.
    ''' </summary>
    Private Function GenerateSecondKey() As Object

        Dim MyChar As String = ""
        Dim Final As String = ""

        If SmallLettersCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "abcdefghijklmnopqrstuvwxyz"
        End If

        If CapitalLettersCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If

        If DigitsCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "0123456789"
        End If

        If SymbolsCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "~!@#$%^&*()_+=-{}[]:;'<>?,./|\"""
        End If

        ' An empty pool means no set is ticked, so the function returns before RandomIndex could
        ' get zero, and SecondKeyLabel keeps its old text.
        If Len(MyChar) = 0 Then

            Exit Function
        End If

        Randomize()
        ' This runs KeyLengthInput.Value times. A value of zero leaves Final empty and clears the
        ' target.
        For i As Integer = 0 To CInt(KeyLengthInput.Value) - 1
            ' Mid counts from 1, so the 0-based index is shifted by one; with only digits ticked,
            ' index 9 picks position 10, which is "9".
            Final &= Mid(MyChar, RandomIndex(Len(MyChar)) + 1, 1)
        Next

        SecondKeyLabel.Text = Final

    End Function

    ''' <summary>
    ''' This omits the symbol set, so the key written to ThirdKeyLabel holds only letters and
    ''' digits.
    ''' </summary>
    Private Function GenerateThirdKey() As Object
        Dim MyChar As String = ""
        Dim Final As String = ""

        If SmallLettersCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "abcdefghijklmnopqrstuvwxyz"
        End If

        If CapitalLettersCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If

        If DigitsCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "0123456789"
        End If

        If Len(MyChar) = 0 Then
            Exit Function
        End If

        Randomize()
        For i As Integer = 0 To CInt(KeyLengthInput.Value) - 1
            Final &= Mid(MyChar, RandomIndex(Len(MyChar)) + 1, 1)
        Next

        ThirdKeyLabel.Text = Final

    End Function

    ''' <summary>
    ''' Builds the pool from letters and digits only, so ticking all three sets gives 62 characters,
    ''' and writes the key to FirstKeyLabel.
    ''' </summary>
    Private Sub GenerateFirstKey()

        Dim MyChar As String = ""
        Dim Final As String = ""

        If SmallLettersCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "abcdefghijklmnopqrstuvwxyz"
        End If

        If CapitalLettersCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If

        If DigitsCheckBox.CheckState = CheckState.Checked Then
            MyChar &= "0123456789"
        End If

        ' With no set ticked the sub returns early, and FirstKeyLabel keeps its previous key.
        If Len(MyChar) = 0 Then

            Exit Sub
        End If

        Randomize()
        For i As Integer = 0 To CInt(KeyLengthInput.Value) - 1
            Final &= Mid(MyChar, RandomIndex(Len(MyChar)) + 1, 1)
        Next

        FirstKeyLabel.Text = Final

    End Sub

    ''' <summary>
    ''' Runs the three generators in turn, then enables DeriveKeysLabel whatever they produced.
    ''' </summary>
    Private Sub OnGenerateClick(sender As Object, e As MouseEventArgs) Handles GenerateKeysLabel.MouseClick
        GenerateFirstKey()
        GenerateSecondKey()
        GenerateThirdKey()
        DeriveKeysLabel.Enabled = True
    End Sub


    ''' <summary>
    ''' Each of the three passes encrypts the previous result, using ThirdKeyLabel's text as key and
    ''' CipherSizeSelector's number as size, and the final value goes to EncodeFirstKey.
    ''' </summary>
    Private Sub DeriveFirstKey()
        Try
            Dim i As Integer = 1
            Do While i <= 3
                ' A non-numeric CipherSizeSelector text makes Integer.Parse throw into the Catch.
                ' A failure on a later pass leaves FirstKeyLabel holding the earlier passes'
                ' output.
                FirstKeyLabel.Text = _keyManager.Encrypt(FirstKeyLabel.Text, ThirdKeyLabel.Text, Integer.Parse(CipherSizeSelector.Text))
                i = i + 1
            Loop
            EncodeFirstKey()
        Catch ex As Exception
            MsgBox(ResourceStrings.uc(857912746), MsgBoxStyle.Information, ResourceStrings.uc(857908935))
        End Try
    End Sub

End Class
