' Encrypts or decrypts one chosen file with Rijndael, taking both the key and the IV from a
' SHA-512 digest of the typed password. Clicking a source text box opens a file dialog, stores the
' path in a form field and proposes a destination name. The button handlers check that the
' password matches its confirmation, derive the key and IV, and hand everything to Crypt_decrypt.
' That routine streams the file through a CryptoStream, updates the progress bar, deletes the
' source on success and resets the inputs, or removes the partial output on failure. Encryption
' turns dots into underscores and appends four random letters plus ".aes"; decryption reverses
' this by trimming eight characters and turning underscores back into dots.
Imports System.IO
Imports System.Environment
Imports System.Security
Imports System.Security.Cryptography
Public Class Form2
    ''' <summary>
    ''' Full path chosen on the encrypt side; it is the input to Crypt_decrypt and is deleted after
    ''' a successful encryption.
    ''' </summary>
    Dim ArchiveAddEncrypt As String
    ''' <summary>
    ''' Full path of the .aes file chosen on the decrypt side; it is deleted after a successful
    ''' decryption.
    ''' </summary>
    Dim ArchiveAddDecrypt As String
    ''' <summary>
    ''' Four random lowercase letters from the last encrypt-side selection, reused when the decrypt
    ''' side proposes an encrypt destination.
    ''' </summary>
    Dim RanName As String
    Dim FileName As String
    ''' <summary>
    ''' Fields rather than locals so the general exception handler in Crypt_decrypt can close
    ''' whichever stream was opened before the failure.
    ''' </summary>
    Dim inputStream, outputStream As FileStream
#Region " Creates a sha512 password with the string given "
    ''' <summary>
    ''' Returns a 32-byte (256-bit) key made of the first 32 bytes of the SHA-512 digest of the
    ''' password, one input byte per character.
    ''' </summary>
    Private Function hashsha512(ByVal skey As String) As Byte()
        Dim sKeyArray As Char() = skey.ToCharArray()
        Dim passwordBytes((sKeyArray.GetUpperBound(0))) As System.Byte
        For i As Integer = 0 To sKeyArray.GetUpperBound(0)
            ' Asc gives the character's code in the current code page, and CByte keeps it as one
            ' byte, so the same password yields the same bytes only under the same code page.
            passwordBytes(i) = CByte(Asc(sKeyArray(i)))
        Next i
        ' Go and encode it to SHA512 
        Dim sha As New System.Security.Cryptography.SHA512Managed()
        Dim bOut As Byte() = sha.ComputeHash(passwordBytes)
        ' Copy the first 32 bytes of the result to our array for the key
        Dim key(31) As Byte
        For i As Integer = 0 To 31
            key(i) = bOut(i)
        Next i
        Return key
    End Function
#End Region
#Region " Creates an IV from the sha512 hash of the string given "
    ''' <summary>
    ''' Uses the same digest as hashsha512 but takes the next 16 bytes, so the key and IV come from
    ''' non-overlapping slices; 16 bytes matches Rijndael's default 128-bit block.
    ''' </summary>
    Private Function hashsha512iv(ByVal skey As String) As Byte()
        Dim sKeyArray As Char() = skey.ToCharArray()
        Dim passwordBytes((sKeyArray.GetUpperBound(0))) As System.Byte
        For i As Integer = 0 To sKeyArray.GetUpperBound(0)
            passwordBytes(i) = CByte(Asc(sKeyArray(i)))
        Next i
        ' Go and encode it to SHA512 
        Dim sha As New System.Security.Cryptography.SHA512Managed()
        Dim bOut As Byte() = sha.ComputeHash(passwordBytes)
        ' Copy the bytes 32 to 47 of the result to our array for the IV
        Dim key(15) As Byte
        ' i = 32 fills key(0) and i = 47 fills key(15).
        For i As Integer = 32 To 47
            key(i - 32) = bOut(i)
        Next
        Return key
    End Function
#End Region
    ''' <summary>
    ''' Runs a single pass in either direction: data read from inputfile is written through a
    ''' CryptoStream that wraps outputfile, so the transform is applied on write.
    ''' </summary>
    Private Sub Crypt_decrypt(ByVal inputfile As String, _
                    ByVal outputfile As String, _
                    ByVal Key() As Byte, _
                    ByVal IV() As Byte, _
                    ByVal operation As CryptOperation)
        'I use a progress bar to present how is the file progression when decrypts or encrypts.
        Try
            inputStream = New FileStream(inputfile, FileMode.Open, FileAccess.Read)
            ' OpenOrCreate followed by SetLength(0) truncates an existing destination, so no bytes
            ' from a longer earlier file survive after the new output.
            outputStream = New FileStream(outputfile, FileMode.OpenOrCreate, FileAccess.Write)
            outputStream.SetLength(0)
            ' Declares 4097 elements, but each read requests only 4096.
            Dim buffer(4096) As Byte
            Dim data_read As Integer
            Dim total_readed As Long = 0
            Dim file_length As Long = inputStream.Length
            Dim crypto As CryptoStream
            ' RijndaelManaged defaults to CBC with PKCS7 padding, so encrypted output is padded to
            ' a multiple of 16 bytes; a wrong key on decrypt usually fails when the padding is
            ' checked at crypto.Close() and ends up in the general handler.
            Dim rijndael As New RijndaelManaged
            ProgressBar.Value = 0
            ProgressBar.Maximum = 100

            Select Case operation
                Case CryptOperation.Decrypt    'when callback 2 is decrypt the file.
                    crypto = New CryptoStream(outputStream, rijndael.CreateDecryptor(Key, IV), CryptoStreamMode.Write)
                Case CryptOperation.Encrypt         'when callback 1 is encrypt the file.
                    crypto = New CryptoStream(outputStream, rijndael.CreateEncryptor(Key, IV), CryptoStreamMode.Write)
            End Select

            ' Stops when the bytes read reach the length measured before the loop; a 10000-byte
            ' file is read as 4096, 4096 and 1808 bytes, and the bar shows 41, 82 and 100.
            While total_readed < file_length
                data_read = inputStream.Read(buffer, 0, 4096)
                crypto.Write(buffer, 0, data_read)
                total_readed += data_read
                ProgressBar.Value = CInt((total_readed / file_length) * 100)                  'Here is the progress of the bar.
            End While
            ' Closing the CryptoStream flushes the final padded block, which must happen before
            ' the source file is deleted below.
            crypto.Close()
            inputStream.Close()
            outputStream.Close()
            ' The source is removed only after the output has been fully written and closed.
            If operation = CryptOperation.Encrypt Then
                Dim FiEncrypted As New IO.FileInfo(ArchiveAddEncrypt)
                FiEncrypted.Delete()
            End If

            If operation = CryptOperation.Decrypt Then
                Dim FiDecrypted As New IO.FileInfo(ArchiveAddDecrypt)
                FiDecrypted.Delete()
            End If
            Dim siMessage As String = """) in 5 seconds :p"
            If operation = CryptOperation.Encrypt Then
                MsgBox("The file size " & siMessage & siMessage & """" & total_readed.ToString, MsgBoxStyle.Information, "The file has been decrypted") 'And here the display for encrypt
                ProgressBar.Value = 0
                ' After success the form is cleared for a new selection, but ArchiveAddEncrypt and
                ' ArchiveAddDecrypt keep their old paths.
                txtFileToEncrypt.Text = ("SELECT A FILE...")
                EncryptPasswordBox.Text = ("")
                ConfirmEncryptPasswordBox.Text = ("")
                DestinationEncryptBox.Text = ("")
            Else
                MsgBox("The file size " & siMessage & siMessage & """" & total_readed.ToString, MsgBoxStyle.Information, "The file has been decrypted")
                ProgressBar.Value = 0                                                                                                  'And here the display for decrypt
                DecryptFileBox.Text = ("SELECT A FILE...")
                DecryptPasswordBox.Text = ("")
                ConfirmDecryptPasswordBox.Text = ("")
                DecryptDestinationBox.Text = ("")
            End If

        Catch When Err.Number = 53 ' Error Control 
            MsgBox("The file or the afiliate path don´t exist,is possible that the file path has been changed.....", MsgBoxStyle.Exclamation, "The path don´t exist..")
        Catch ex As Exception
            ' Releases any open handles so the partial output below can be deleted.
            If inputStream IsNot Nothing Then inputStream.Close()
            If outputStream IsNot Nothing Then outputStream.Close()

            If operation = CryptOperation.Decrypt Then
                ' The partial output is found through the destination text box, which is the same
                ' path the button handlers pass as outputfile.
                If File.Exists(DecryptDestinationBox.Text) Then
                    Dim FiDecrypted As New IO.FileInfo(DecryptDestinationBox.Text)
                    FiDecrypted.Delete()
                End If
                ProgressBar.Value = 0
                DecryptPasswordBox.Text = ("")
                ConfirmDecryptPasswordBox.Text = ("")
                MsgBox("Wrong, this password and/or file extension does not correspond because the file is encrypt.", MsgBoxStyle.Exclamation, "Error: Wrong Extension")
            Else
                If File.Exists(DestinationEncryptBox.Text) Then
                    Dim FiEncrypted As New IO.FileInfo(DestinationEncryptBox.Text)
                    FiEncrypted.Delete()
                End If
                ProgressBar.Value = 0
                EncryptPasswordBox.Text = ("")
                ConfirmEncryptPasswordBox.Text = ("")
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            End If

        End Try
    End Sub



    ''' <summary>
    ''' Has no Handles clause; its body is the same as EncryptButton_Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Key As Byte()                                                                                           ' We declare the variables
        Dim IV As Byte()

        If ConfirmEncryptPasswordBox.Text = EncryptPasswordBox.Text Then
            Key = hashsha512(EncryptPasswordBox.Text)
            IV = hashsha512iv(EncryptPasswordBox.Text)

            Crypt_decrypt(ArchiveAddEncrypt, DestinationEncryptBox.Text, Key, IV, CryptOperation.Encrypt)
        End If
    End Sub
    ''' <summary>
    ''' Starting the timer here means fonts are applied on its first tick, after the form has
    ''' loaded.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UpdateTimer.Start()
    End Sub

    ''' <summary>
    ''' Applies the custom fonts once, then stops the timer so it does not run again.
    ''' </summary>
    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        Me.SourceLabel.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.EncryptDestinationLabel.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.TertiaryLabel.Font = FontResources.GetFont(12.0F, FontStyle.Regular)
        Me.SecondarySourceLabel.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.txtFileToEncrypt.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.DecryptFileBox.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.EncryptButton.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.DecryptButton.Font = FontResources.GetFont(14.0F, FontStyle.Regular)
        Me.UpdateTimer.Stop()
    End Sub

    ''' <summary>
    ''' Has no Handles clause; its body is the same as DecryptButton_Click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Key As Byte()
        Dim IV As Byte()

        If ConfirmDecryptPasswordBox.Text = DecryptPasswordBox.Text Then
            Key = hashsha512(DecryptPasswordBox.Text)
            IV = hashsha512iv(DecryptPasswordBox.Text)

            Crypt_decrypt(ArchiveAddDecrypt, DecryptDestinationBox.Text, Key, IV, CryptOperation.Decrypt)

        Else

            MsgBox("Incorrect password try again :)", MsgBoxStyle.Exclamation)
            DecryptPasswordBox.Text = String.Empty
            ConfirmDecryptPasswordBox.Text = String.Empty
        End If
    End Sub
    Private Sub TopBorderLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopBorderLabel.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub pic_cross_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EncryptButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EncryptButton.Click
        Dim Key As Byte()
        Dim IV As Byte()

        ' If the passwords do not match on the encrypt side, nothing happens: no message is shown
        ' and no field is reset, unlike the decrypt side.
        If ConfirmEncryptPasswordBox.Text = EncryptPasswordBox.Text Then
            Key = hashsha512(EncryptPasswordBox.Text)
            IV = hashsha512iv(EncryptPasswordBox.Text)

            Crypt_decrypt(ArchiveAddEncrypt, DestinationEncryptBox.Text, Key, IV, CryptOperation.Encrypt)
        End If


    End Sub

    Private Sub DecryptButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptButton.Click
        Dim Key As Byte()
        Dim IV As Byte()

        ' The key and IV are derived exactly as for encryption, so the password must match the one
        ' used to encrypt the file.
        If ConfirmDecryptPasswordBox.Text = DecryptPasswordBox.Text Then
            Key = hashsha512(DecryptPasswordBox.Text)
            IV = hashsha512iv(DecryptPasswordBox.Text)

            Crypt_decrypt(ArchiveAddDecrypt, DecryptDestinationBox.Text, Key, IV, CryptOperation.Decrypt)

        Else
            MsgBox("Incorrect password, try again.", MsgBoxStyle.Exclamation)
            DecryptPasswordBox.Text = String.Empty
            ConfirmDecryptPasswordBox.Text = String.Empty
        End If


    End Sub

    Private Sub txtPassEncrypt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtFileToDecrypt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptFileBox.TextChanged

    End Sub

    ''' <summary>
    ''' Picks an .aes file and builds the decrypted destination by reversing the naming used in
    ''' txtFileToEncrypt_MouseClick.
    ''' </summary>
    Private Sub txtFileToDecrypt_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DecryptFileBox.MouseClick

        FileDialog.FileName = String.Empty                                                          ' Select File Encrypt
        FileDialog.Title = "Select a encrypted file AES to decrypt File"                              ' FileDialog Title
        FileDialog.InitialDirectory = GetFolderPath(SpecialFolder.Desktop)
        FileDialog.Filter = "AES Files |*.aes"
        If FileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ArchiveAddDecrypt = FileDialog.FileName             ' Copy the path of file to a var.
            DecryptFileBox.Text = ArchiveAddDecrypt               'For display in the Textbox_file when seleccionamos on the Browse button.
            Dim i As Integer
            Dim j As Integer = 0
            i = 0
            ' When the loop ends, i holds the index of the last backslash; for
            ' "C:\d\report_txtabcd.aes" the backslashes are at 2 and 4, so i = 4.
            Do While ArchiveAddDecrypt.IndexOf("\"c, j) <> -1           'I Create a var and a mini loop for for cut the name of the file and writing it in the TextBox_Destination
                i = ArchiveAddDecrypt.IndexOf("\"c, j)
                j = i + 1
            Loop

            ' Removes the last eight characters, which are the four random letters and ".aes":
            ' "C:\d\report_txtabcd.aes" becomes "C:\d\report_txt".
            FileName = ArchiveAddDecrypt.Substring(0, ArchiveAddDecrypt.Length - 8)
            Dim folderPath As String
            folderPath = ArchiveAddDecrypt.Substring(0, i + 1)                            'here I copy all i need for show en the TextBox of Destination
            ' Keeps only the name after the last backslash, giving "report_txt".
            FileName = FileName.Substring(i + 1)                                  'Here I cut all i don´t need for show
            ' Turning underscores back into dots gives "C:\d\report.txt"; any underscore in the
            ' original name also becomes a dot, so "my_file.txt" comes back as "my.file.txt".
            DecryptDestinationBox.Text = (folderPath + FileName.Replace("_", "."))    'If when you create yours file with extension name you insert the point with your name changed with the "_" symbol with the extension 
            ' Uses RanName from the last encrypt-side selection, not from the chosen .aes file.
            DestinationEncryptBox.Text = (folderPath + RanName + ".aes")
        End If
    End Sub
    Private Sub ProgressBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar.Click

    End Sub
    Private Sub txtFileToEncrypt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFileToEncrypt.TextChanged

    End Sub

    ''' <summary>
    ''' Picks the file to encrypt, makes a new four-letter suffix and proposes an .aes destination
    ''' in the same folder.
    ''' </summary>
    Private Sub txtFileToEncrypt_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtFileToEncrypt.MouseClick
        FileDialog.FileName = String.Empty                                                          ' Select File to Encrypt
        FileDialog.Title = "Select a file to encrypt"
        FileDialog.Filter = "All Files |*.*"
        If FileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ArchiveAddEncrypt = FileDialog.FileName
            txtFileToEncrypt.Text = ArchiveAddEncrypt
            RanName = String.Empty                                                                  ' 4 random characters the decrypt side cuts with ".aes"
            Dim random As New Random()
            For i As Integer = 1 To 4
                ' AscW("a") plus a value from 0 to 25 gives one lowercase letter from a to z.
                RanName &= ChrW(AscW("a"c) + random.Next(26))
            Next
            ' For "C:\d\report.txt" and the letters "abcd", the result is
            ' "C:\d\report_txtabcd.aes", which the decrypt side trims back to report.txt.
            DestinationEncryptBox.Text = IO.Path.Combine(IO.Path.GetDirectoryName(ArchiveAddEncrypt), IO.Path.GetFileName(ArchiveAddEncrypt).Replace(".", "_") & RanName & ".aes")
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
