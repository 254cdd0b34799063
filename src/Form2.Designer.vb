<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SkinPanel = New ThemedTitleBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.WarningLabelBottom = New System.Windows.Forms.Label()
        Me.TopBorderLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SeparatorLabelTwo = New System.Windows.Forms.Label()
        Me.SeparatorLabelThree = New System.Windows.Forms.Label()
        Me.DecryptButton = New System.Windows.Forms.Button()
        Me.ConfirmDecryptPasswordBox = New System.Windows.Forms.TextBox()
        Me.DecryptPasswordBox = New System.Windows.Forms.TextBox()
        Me.DecryptPasswordLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DecryptFileLabel = New System.Windows.Forms.Label()
        Me.DecryptFileBox = New System.Windows.Forms.TextBox()
        Me.txtFileToEncrypt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EncryptLabelTwo = New System.Windows.Forms.Label()
        Me.EncryptLabelThree = New System.Windows.Forms.Label()
        Me.EncryptButton = New System.Windows.Forms.Button()
        Me.ConfirmEncryptPasswordBox = New System.Windows.Forms.TextBox()
        Me.EncryptPasswordBox = New System.Windows.Forms.TextBox()
        Me.SourceLabel = New System.Windows.Forms.Label()
        Me.SecondarySourceLabel = New System.Windows.Forms.Label()
        Me.TertiaryLabel = New System.Windows.Forms.Label()
        Me.ProgressBar = New GradientProgressBar()
        Me.ProgressCaptionLabel = New System.Windows.Forms.Label()
        Me.DecryptDestinationBox = New System.Windows.Forms.TextBox()
        Me.EncryptDestinationLabel = New System.Windows.Forms.Label()
        Me.DestinationEncryptBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'FileDialog
        '
        '
        'UpdateTimer
        '
        '
        'SkinPanel
        '
        Me.SkinPanel.BackColor = System.Drawing.Color.White
        Me.SkinPanel.Controls.Add(Me.Label11)
        Me.SkinPanel.Controls.Add(Me.WarningLabelBottom)
        Me.SkinPanel.Controls.Add(Me.TopBorderLabel)
        Me.SkinPanel.Controls.Add(Me.Label9)
        Me.SkinPanel.Controls.Add(Me.Label1)
        Me.SkinPanel.Controls.Add(Me.SeparatorLabelTwo)
        Me.SkinPanel.Controls.Add(Me.SeparatorLabelThree)
        Me.SkinPanel.Controls.Add(Me.DecryptButton)
        Me.SkinPanel.Controls.Add(Me.ConfirmDecryptPasswordBox)
        Me.SkinPanel.Controls.Add(Me.DecryptPasswordBox)
        Me.SkinPanel.Controls.Add(Me.DecryptPasswordLabel)
        Me.SkinPanel.Controls.Add(Me.Label7)
        Me.SkinPanel.Controls.Add(Me.DecryptFileLabel)
        Me.SkinPanel.Controls.Add(Me.DecryptFileBox)
        Me.SkinPanel.Controls.Add(Me.txtFileToEncrypt)
        Me.SkinPanel.Controls.Add(Me.Label15)
        Me.SkinPanel.Controls.Add(Me.EncryptLabelTwo)
        Me.SkinPanel.Controls.Add(Me.EncryptLabelThree)
        Me.SkinPanel.Controls.Add(Me.EncryptButton)
        Me.SkinPanel.Controls.Add(Me.ConfirmEncryptPasswordBox)
        Me.SkinPanel.Controls.Add(Me.EncryptPasswordBox)
        Me.SkinPanel.Controls.Add(Me.SourceLabel)
        Me.SkinPanel.Controls.Add(Me.SecondarySourceLabel)
        Me.SkinPanel.Controls.Add(Me.TertiaryLabel)
        Me.SkinPanel.Controls.Add(Me.ProgressBar)
        Me.SkinPanel.Controls.Add(Me.ProgressCaptionLabel)
        Me.SkinPanel.Controls.Add(Me.DecryptDestinationBox)
        Me.SkinPanel.Controls.Add(Me.EncryptDestinationLabel)
        Me.SkinPanel.Controls.Add(Me.DestinationEncryptBox)
        Me.SkinPanel.BaseColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SkinPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkinPanel.ExitButtonFlatAppearanceColor = System.Drawing.Color.MediumSpringGreen
        Me.SkinPanel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.SkinPanel.HeaderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SkinPanel.HeaderMaximize = False
        Me.SkinPanel.HeaderMinimize = False
        Me.SkinPanel.Location = New System.Drawing.Point(0, 0)
        Me.SkinPanel.MaximizeButtonFlatAppearanceColor = System.Drawing.Color.MediumSpringGreen
        Me.SkinPanel.Name = "SkinPanel"
        Me.SkinPanel.Size = New System.Drawing.Size(479, 596)
        Me.SkinPanel.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.Label11.Location = New System.Drawing.Point(3, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(455, 17)
        Me.Label11.TabIndex = 149
        Me.Label11.Text = "-"
        '
        'WarningLabelBottom
        '
        Me.WarningLabelBottom.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.WarningLabelBottom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WarningLabelBottom.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabelBottom.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.WarningLabelBottom.Location = New System.Drawing.Point(4, 575)
        Me.WarningLabelBottom.Name = "WarningLabelBottom"
        Me.WarningLabelBottom.Size = New System.Drawing.Size(454, 12)
        Me.WarningLabelBottom.TabIndex = 148
        Me.WarningLabelBottom.Text = "-"
        '
        'TopBorderLabel
        '
        Me.TopBorderLabel.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.TopBorderLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TopBorderLabel.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopBorderLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.TopBorderLabel.Location = New System.Drawing.Point(11, 9)
        Me.TopBorderLabel.Name = "TopBorderLabel"
        Me.TopBorderLabel.Size = New System.Drawing.Size(447, 13)
        Me.TopBorderLabel.TabIndex = 147
        Me.TopBorderLabel.Text = "-"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.Label9.Location = New System.Drawing.Point(464, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(12, 578)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "-"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.Label1.Location = New System.Drawing.Point(235, 317)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 34)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "-"
        '
        'SeparatorLabelTwo
        '
        Me.SeparatorLabelTwo.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.SeparatorLabelTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SeparatorLabelTwo.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabelTwo.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SeparatorLabelTwo.Location = New System.Drawing.Point(235, 358)
        Me.SeparatorLabelTwo.Name = "SeparatorLabelTwo"
        Me.SeparatorLabelTwo.Size = New System.Drawing.Size(10, 34)
        Me.SeparatorLabelTwo.TabIndex = 144
        Me.SeparatorLabelTwo.Text = "-"
        '
        'SeparatorLabelThree
        '
        Me.SeparatorLabelThree.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.SeparatorLabelThree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SeparatorLabelThree.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabelThree.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SeparatorLabelThree.Location = New System.Drawing.Point(235, 406)
        Me.SeparatorLabelThree.Name = "SeparatorLabelThree"
        Me.SeparatorLabelThree.Size = New System.Drawing.Size(10, 34)
        Me.SeparatorLabelThree.TabIndex = 143
        Me.SeparatorLabelThree.Text = "-"
        '
        'DecryptButton
        '
        Me.DecryptButton.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecryptButton.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecryptButton.ForeColor = System.Drawing.Color.Black
        Me.DecryptButton.Location = New System.Drawing.Point(97, 484)
        Me.DecryptButton.Name = "DecryptButton"
        Me.DecryptButton.Size = New System.Drawing.Size(290, 54)
        Me.DecryptButton.TabIndex = 142
        Me.DecryptButton.Text = "DECRYPT"
        Me.DecryptButton.UseVisualStyleBackColor = False
        '
        'ConfirmDecryptPasswordBox
        '
        Me.ConfirmDecryptPasswordBox.BackColor = System.Drawing.Color.Black
        Me.ConfirmDecryptPasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ConfirmDecryptPasswordBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ConfirmDecryptPasswordBox.Location = New System.Drawing.Point(251, 418)
        Me.ConfirmDecryptPasswordBox.Name = "ConfirmDecryptPasswordBox"
        Me.ConfirmDecryptPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ConfirmDecryptPasswordBox.Size = New System.Drawing.Size(186, 13)
        Me.ConfirmDecryptPasswordBox.TabIndex = 141
        Me.ConfirmDecryptPasswordBox.UseSystemPasswordChar = True
        '
        'DecryptPasswordBox
        '
        Me.DecryptPasswordBox.BackColor = System.Drawing.Color.Black
        Me.DecryptPasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DecryptPasswordBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptPasswordBox.Location = New System.Drawing.Point(251, 364)
        Me.DecryptPasswordBox.Name = "DecryptPasswordBox"
        Me.DecryptPasswordBox.Size = New System.Drawing.Size(172, 13)
        Me.DecryptPasswordBox.TabIndex = 140
        Me.DecryptPasswordBox.UseSystemPasswordChar = True
        '
        'DecryptPasswordLabel
        '
        Me.DecryptPasswordLabel.AutoSize = True
        Me.DecryptPasswordLabel.BackColor = System.Drawing.Color.Black
        Me.DecryptPasswordLabel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecryptPasswordLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptPasswordLabel.Location = New System.Drawing.Point(6, 320)
        Me.DecryptPasswordLabel.Name = "DecryptPasswordLabel"
        Me.DecryptPasswordLabel.Size = New System.Drawing.Size(135, 20)
        Me.DecryptPasswordLabel.TabIndex = 139
        Me.DecryptPasswordLabel.Text = "Destination File :"
        Me.DecryptPasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.Label7.Location = New System.Drawing.Point(6, 420)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(203, 20)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "Confirm Password :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DecryptFileLabel
        '
        Me.DecryptFileLabel.AutoSize = True
        Me.DecryptFileLabel.BackColor = System.Drawing.Color.Black
        Me.DecryptFileLabel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecryptFileLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptFileLabel.Location = New System.Drawing.Point(6, 364)
        Me.DecryptFileLabel.Name = "DecryptFileLabel"
        Me.DecryptFileLabel.Size = New System.Drawing.Size(228, 20)
        Me.DecryptFileLabel.TabIndex = 137
        Me.DecryptFileLabel.Text = "Set Decrypt Password :"
        Me.DecryptFileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DecryptFileBox
        '
        Me.DecryptFileBox.BackColor = System.Drawing.Color.Black
        Me.DecryptFileBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DecryptFileBox.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecryptFileBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptFileBox.Location = New System.Drawing.Point(251, 317)
        Me.DecryptFileBox.Name = "DecryptFileBox"
        Me.DecryptFileBox.ReadOnly = True
        Me.DecryptFileBox.Size = New System.Drawing.Size(185, 32)
        Me.DecryptFileBox.TabIndex = 136
        Me.DecryptFileBox.Text = "SELECT A FILE..."
        '
        'txtFileToEncrypt
        '
        Me.txtFileToEncrypt.BackColor = System.Drawing.Color.Black
        Me.txtFileToEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFileToEncrypt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFileToEncrypt.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileToEncrypt.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.txtFileToEncrypt.Location = New System.Drawing.Point(214, 45)
        Me.txtFileToEncrypt.Name = "txtFileToEncrypt"
        Me.txtFileToEncrypt.Size = New System.Drawing.Size(230, 32)
        Me.txtFileToEncrypt.TabIndex = 135
        Me.txtFileToEncrypt.Text = "SELECT A FILE..."
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.Label15.Location = New System.Drawing.Point(200, 134)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 34)
        Me.Label15.TabIndex = 134
        Me.Label15.Text = "-"
        '
        'EncryptLabelTwo
        '
        Me.EncryptLabelTwo.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptLabelTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EncryptLabelTwo.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptLabelTwo.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptLabelTwo.Location = New System.Drawing.Point(200, 86)
        Me.EncryptLabelTwo.Name = "EncryptLabelTwo"
        Me.EncryptLabelTwo.Size = New System.Drawing.Size(10, 34)
        Me.EncryptLabelTwo.TabIndex = 133
        Me.EncryptLabelTwo.Text = "-"
        '
        'EncryptLabelThree
        '
        Me.EncryptLabelThree.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptLabelThree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EncryptLabelThree.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptLabelThree.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptLabelThree.Location = New System.Drawing.Point(200, 45)
        Me.EncryptLabelThree.Name = "EncryptLabelThree"
        Me.EncryptLabelThree.Size = New System.Drawing.Size(10, 34)
        Me.EncryptLabelThree.TabIndex = 132
        Me.EncryptLabelThree.Text = "-"
        '
        'EncryptButton
        '
        Me.EncryptButton.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EncryptButton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptButton.Location = New System.Drawing.Point(97, 187)
        Me.EncryptButton.Name = "EncryptButton"
        Me.EncryptButton.Size = New System.Drawing.Size(290, 58)
        Me.EncryptButton.TabIndex = 131
        Me.EncryptButton.Text = "ENCRYPT"
        Me.EncryptButton.UseVisualStyleBackColor = False
        '
        'ConfirmEncryptPasswordBox
        '
        Me.ConfirmEncryptPasswordBox.BackColor = System.Drawing.Color.Black
        Me.ConfirmEncryptPasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ConfirmEncryptPasswordBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ConfirmEncryptPasswordBox.Location = New System.Drawing.Point(216, 144)
        Me.ConfirmEncryptPasswordBox.Name = "ConfirmEncryptPasswordBox"
        Me.ConfirmEncryptPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ConfirmEncryptPasswordBox.Size = New System.Drawing.Size(242, 13)
        Me.ConfirmEncryptPasswordBox.TabIndex = 130
        Me.ConfirmEncryptPasswordBox.UseSystemPasswordChar = True
        '
        'EncryptPasswordBox
        '
        Me.EncryptPasswordBox.BackColor = System.Drawing.Color.Black
        Me.EncryptPasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EncryptPasswordBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptPasswordBox.Location = New System.Drawing.Point(216, 97)
        Me.EncryptPasswordBox.Name = "EncryptPasswordBox"
        Me.EncryptPasswordBox.Size = New System.Drawing.Size(228, 13)
        Me.EncryptPasswordBox.TabIndex = 129
        Me.EncryptPasswordBox.UseSystemPasswordChar = True
        '
        'SourceLabel
        '
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.BackColor = System.Drawing.Color.Black
        Me.SourceLabel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SourceLabel.Location = New System.Drawing.Point(18, 53)
        Me.SourceLabel.Name = "SourceLabel"
        Me.SourceLabel.Size = New System.Drawing.Size(174, 26)
        Me.SourceLabel.TabIndex = 128
        Me.SourceLabel.Text = "Select a file to encrypt:"
        Me.SourceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SourceLabel.UseCompatibleTextRendering = True
        '
        'SecondarySourceLabel
        '
        Me.SecondarySourceLabel.AutoSize = True
        Me.SecondarySourceLabel.BackColor = System.Drawing.Color.Black
        Me.SecondarySourceLabel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondarySourceLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SecondarySourceLabel.Location = New System.Drawing.Point(0, 142)
        Me.SecondarySourceLabel.Name = "SecondarySourceLabel"
        Me.SecondarySourceLabel.Size = New System.Drawing.Size(201, 26)
        Me.SecondarySourceLabel.TabIndex = 127
        Me.SecondarySourceLabel.Text = "Confirm Set Password :"
        Me.SecondarySourceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SecondarySourceLabel.UseCompatibleTextRendering = True
        '
        'TertiaryLabel
        '
        Me.TertiaryLabel.AutoSize = True
        Me.TertiaryLabel.BackColor = System.Drawing.Color.Black
        Me.TertiaryLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TertiaryLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.TertiaryLabel.Location = New System.Drawing.Point(0, 98)
        Me.TertiaryLabel.Name = "TertiaryLabel"
        Me.TertiaryLabel.Size = New System.Drawing.Size(192, 22)
        Me.TertiaryLabel.TabIndex = 126
        Me.TertiaryLabel.Text = "Set Encrypt Password :"
        Me.TertiaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TertiaryLabel.UseCompatibleTextRendering = True
        '
        'ProgressBar
        '
        Me.ProgressBar.BackColor = System.Drawing.Color.Black
        Me.ProgressBar.BarColor = System.Drawing.Color.Black
        Me.ProgressBar.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ProgressBar.Location = New System.Drawing.Point(3, 526)
        Me.ProgressBar.Maximum = 100
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.OutLineColor = System.Drawing.Color.SpringGreen
        Me.ProgressBar.Size = New System.Drawing.Size(491, 42)
        Me.ProgressBar.TabIndex = 33
        Me.ProgressBar.Text = "0%"
        Me.ProgressBar.Value = 0
        '
        'ProgressCaptionLabel
        '
        Me.ProgressCaptionLabel.AutoSize = True
        Me.ProgressCaptionLabel.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressCaptionLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ProgressCaptionLabel.Location = New System.Drawing.Point(722, 534)
        Me.ProgressCaptionLabel.Name = "ProgressCaptionLabel"
        Me.ProgressCaptionLabel.Size = New System.Drawing.Size(219, 29)
        Me.ProgressCaptionLabel.TabIndex = 31
        Me.ProgressCaptionLabel.Text = "SELECT A FILE..."
        Me.ProgressCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProgressCaptionLabel.Visible = False
        '
        'DecryptDestinationBox
        '
        Me.DecryptDestinationBox.BackColor = System.Drawing.Color.Black
        Me.DecryptDestinationBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DecryptDestinationBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptDestinationBox.Location = New System.Drawing.Point(97, 223)
        Me.DecryptDestinationBox.Name = "DecryptDestinationBox"
        Me.DecryptDestinationBox.ReadOnly = True
        Me.DecryptDestinationBox.Size = New System.Drawing.Size(66, 13)
        Me.DecryptDestinationBox.TabIndex = 32
        Me.DecryptDestinationBox.Visible = False
        '
        'EncryptDestinationLabel
        '
        Me.EncryptDestinationLabel.AutoSize = True
        Me.EncryptDestinationLabel.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptDestinationLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptDestinationLabel.Location = New System.Drawing.Point(727, 478)
        Me.EncryptDestinationLabel.Name = "EncryptDestinationLabel"
        Me.EncryptDestinationLabel.Size = New System.Drawing.Size(202, 43)
        Me.EncryptDestinationLabel.TabIndex = 20
        Me.EncryptDestinationLabel.Text = "SELECT A FILE..."
        Me.EncryptDestinationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EncryptDestinationLabel.UseCompatibleTextRendering = True
        Me.EncryptDestinationLabel.Visible = False
        '
        'DestinationEncryptBox
        '
        Me.DestinationEncryptBox.BackColor = System.Drawing.Color.DimGray
        Me.DestinationEncryptBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DestinationEncryptBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DestinationEncryptBox.Location = New System.Drawing.Point(852, 579)
        Me.DestinationEncryptBox.Name = "DestinationEncryptBox"
        Me.DestinationEncryptBox.ReadOnly = True
        Me.DestinationEncryptBox.Size = New System.Drawing.Size(10, 13)
        Me.DestinationEncryptBox.TabIndex = 21
        Me.DestinationEncryptBox.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 596)
        Me.Controls.Add(Me.SkinPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RIJNDAAL"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SkinPanel As ThemedTitleBar
    Friend WithEvents ProgressBar As GradientProgressBar
    Friend WithEvents DestinationEncryptBox As System.Windows.Forms.TextBox
    Friend WithEvents EncryptDestinationLabel As System.Windows.Forms.Label
    Friend WithEvents DecryptDestinationBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents WarningLabelBottom As System.Windows.Forms.Label
    Friend WithEvents TopBorderLabel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabelTwo As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabelThree As System.Windows.Forms.Label
    Friend WithEvents DecryptButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmDecryptPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents DecryptPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents DecryptPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DecryptFileLabel As System.Windows.Forms.Label
    Friend WithEvents DecryptFileBox As System.Windows.Forms.TextBox
    Friend WithEvents txtFileToEncrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents EncryptLabelTwo As System.Windows.Forms.Label
    Friend WithEvents EncryptLabelThree As System.Windows.Forms.Label
    Friend WithEvents EncryptButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmEncryptPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents EncryptPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SecondarySourceLabel As System.Windows.Forms.Label
    Friend WithEvents TertiaryLabel As System.Windows.Forms.Label
End Class
