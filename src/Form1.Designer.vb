Imports elp = elparanoico
Imports kryptos = kpy
Imports System
Imports System.Text
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.Math
Imports System.String




Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ExportDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ClockFontTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SetBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.KeyFontTimer = New System.Windows.Forms.Timer(Me._components)
        Me.WindowSkin = New SkinControl()
        Me.GetLabel18 = New System.Windows.Forms.Label()
        Me.GetLabel17 = New System.Windows.Forms.Label()
        Me.TextLengthLabel = New System.Windows.Forms.Label()
        Me.GetLabel15 = New System.Windows.Forms.Label()
        Me.GetLabel13 = New System.Windows.Forms.Label()
        Me.GetLabel10 = New System.Windows.Forms.Label()
        Me.GetLabel14 = New System.Windows.Forms.Label()
        Me.GetLabel11 = New System.Windows.Forms.Label()
        Me.SeparatorLabel = New System.Windows.Forms.Label()
        Me.SetGroupBox = New System.Windows.Forms.GroupBox()
        Me.GetLabel02 = New System.Windows.Forms.Label()
        Me.useEncryptionCheck = New System.Windows.Forms.CheckBox()
        Me.compressionProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GetLabel03 = New System.Windows.Forms.Label()
        Me.GetLabel04 = New System.Windows.Forms.Label()
        Me.passphraseBox = New System.Windows.Forms.TextBox()
        Me.compressionRatioBox = New System.Windows.Forms.TextBox()
        Me.GetLabel05 = New System.Windows.Forms.Label()
        Me.GetLabel06 = New System.Windows.Forms.Label()
        Me.suffixBox = New System.Windows.Forms.TextBox()
        Me.compressedSizeBox = New System.Windows.Forms.TextBox()
        Me.GetLabel07 = New System.Windows.Forms.Label()
        Me.usePrefixSuffixCheck = New System.Windows.Forms.CheckBox()
        Me.uncompressedSizeBox = New System.Windows.Forms.TextBox()
        Me.prefixBox = New System.Windows.Forms.TextBox()
        Me.GetLabel08 = New System.Windows.Forms.Label()
        Me.encodingComboBox = New System.Windows.Forms.ComboBox()
        Me.OptionLabel = New System.Windows.Forms.Label()
        Me.SettingsGroup = New System.Windows.Forms.GroupBox()
        Me.KeyShiftTextBox = New System.Windows.Forms.TextBox()
        Me.TextShiftTextBox = New System.Windows.Forms.TextBox()
        Me.KeyLengthInput = New System.Windows.Forms.NumericUpDown()
        Me.CipherSizeSelector = New System.Windows.Forms.DomainUpDown()
        Me.SmallLettersCheckBox = New System.Windows.Forms.CheckBox()
        Me.CapitalLettersCheckBox = New System.Windows.Forms.CheckBox()
        Me.DigitsCheckBox = New System.Windows.Forms.CheckBox()
        Me.UpperCaseCheckBox = New System.Windows.Forms.CheckBox()
        Me.SymbolsCheckBox = New System.Windows.Forms.CheckBox()
        Me.KeySizeInput = New System.Windows.Forms.NumericUpDown()
        Me.ThirdKeyLabel = New System.Windows.Forms.Label()
        Me.PadTextBox = New System.Windows.Forms.TextBox()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.NonceLabel = New System.Windows.Forms.Label()
        Me.MinuteLabel = New System.Windows.Forms.Label()
        Me.CounterLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ValidationLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.PlainTextBox = New System.Windows.Forms.RichTextBox()
        Me.ExportOptions = New ContextMenuControl()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveEncryptedTextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePadMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenKeysAndTextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAndExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileWindowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.paranoidModeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetMenuItem06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MappedEncryptMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MappedDecryptMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerateKeysLabel = New System.Windows.Forms.Label()
        Me.HourLabel = New System.Windows.Forms.Label()
        Me.DecryptLabel = New System.Windows.Forms.Label()
        Me.EncryptLabel = New System.Windows.Forms.Label()
        Me.ClearLabel = New System.Windows.Forms.Label()
        Me.IvLabel = New System.Windows.Forms.Label()
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.DeriveKeysLabel = New System.Windows.Forms.Label()
        Me.FirstKeyLabel = New System.Windows.Forms.Label()
        Me.SecondKeyLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ParanoidEncryptMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParanoidDecryptMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowSkin.SuspendLayout()
        Me.SetGroupBox.SuspendLayout()
        Me.SettingsGroup.SuspendLayout()
        CType(Me.KeyLengthInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeySizeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExportOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        '
        'SaveDialog
        '
        Me.SaveDialog.FileName = ResourceStrings.GetString(857908851)
        Me.SaveDialog.Filter = ResourceStrings.GetString(857908836)
        Me.SaveDialog.RestoreDirectory = True
        Me.SaveDialog.Title = ResourceStrings.GetString(857908806)
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = ResourceStrings.GetString(857908851)
        Me.OpenDialog.Filter = ResourceStrings.GetString(857908836)
        Me.OpenDialog.RestoreDirectory = True
        Me.OpenDialog.Title = ResourceStrings.GetString(857908806)
        '
        'ExportDialog
        '
        Me.ExportDialog.FileName = ResourceStrings.GetString(857908851)
        Me.ExportDialog.Filter = ResourceStrings.GetString(857908836)
        Me.ExportDialog.RestoreDirectory = True
        Me.ExportDialog.Title = ResourceStrings.GetString(857908806)
        '
        'WindowSkin
        '
        Me.WindowSkin.BackColor = System.Drawing.Color.DimGray
        Me.WindowSkin.SetStartColor(System.Drawing.Color.FromArgb(0, 0, 0))
        Me.WindowSkin.SetEndColor(System.Drawing.Color.FromArgb(200, 200, 200))
        Me.WindowSkin.Controls.Add(Me.GetLabel18)
        Me.WindowSkin.Controls.Add(Me.GetLabel17)
        Me.WindowSkin.Controls.Add(Me.TextLengthLabel)
        Me.WindowSkin.Controls.Add(Me.GetLabel15)
        Me.WindowSkin.Controls.Add(Me.GetLabel13)
        Me.WindowSkin.Controls.Add(Me.GetLabel10)
        Me.WindowSkin.Controls.Add(Me.GetLabel14)
        Me.WindowSkin.Controls.Add(Me.GetLabel11)
        Me.WindowSkin.Controls.Add(Me.SeparatorLabel)
        Me.WindowSkin.Controls.Add(Me.SetGroupBox)
        Me.WindowSkin.Controls.Add(Me.ThirdKeyLabel)
        Me.WindowSkin.Controls.Add(Me.PadTextBox)
        Me.WindowSkin.Controls.Add(Me.SecondLabel)
        Me.WindowSkin.Controls.Add(Me.NonceLabel)
        Me.WindowSkin.Controls.Add(Me.MinuteLabel)
        Me.WindowSkin.Controls.Add(Me.CounterLabel)
        Me.WindowSkin.Controls.Add(Me.FooterLabel)
        Me.WindowSkin.Controls.Add(Me.ValidationLabel)
        Me.WindowSkin.Controls.Add(Me.TitleLabel)
        Me.WindowSkin.Controls.Add(Me.VersionLabel)
        Me.WindowSkin.Controls.Add(Me.PlainTextBox)
        Me.WindowSkin.Controls.Add(Me.GenerateKeysLabel)
        Me.WindowSkin.Controls.Add(Me.HourLabel)
        Me.WindowSkin.Controls.Add(Me.DecryptLabel)
        Me.WindowSkin.Controls.Add(Me.EncryptLabel)
        Me.WindowSkin.Controls.Add(Me.ClearLabel)
        Me.WindowSkin.Controls.Add(Me.IvLabel)
        Me.WindowSkin.Controls.Add(Me.KeyLabel)
        Me.WindowSkin.Controls.Add(Me.HintLabel)
        Me.WindowSkin.Controls.Add(Me.DeriveKeysLabel)
        Me.WindowSkin.Controls.Add(Me.FirstKeyLabel)
        Me.WindowSkin.Controls.Add(Me.SecondKeyLabel)
        Me.WindowSkin.Controls.Add(Me.StatusLabel)
        Me.WindowSkin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowSkin.SetBorderColor(System.Drawing.Color.MediumSpringGreen)
        Me.WindowSkin.Font = New System.Drawing.Font(ResourceStrings.GetString(857908893), 12.0!)
        Me.WindowSkin.SetShadowColor(System.Drawing.Color.FromArgb(0, 0, 0))
        Me.WindowSkin.SetShadow(False)
        Me.WindowSkin.SetGradient(False)
        Me.WindowSkin.Location = New System.Drawing.Point(0, 0)
        Me.WindowSkin.SetTitleColor(System.Drawing.Color.MediumSpringGreen)
        Me.WindowSkin.Name = ResourceStrings.GetString(857908791)
        Me.WindowSkin.Size = New System.Drawing.Size(914, 602)
        Me.WindowSkin.TabIndex = 0
        '
        'GetLabel18
        '
        Me.GetLabel18.AutoSize = True
        Me.GetLabel18.BackColor = System.Drawing.Color.Black
        Me.GetLabel18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel18.Font = New System.Drawing.Font(ResourceStrings.GetString(857908775), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel18.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel18.Location = New System.Drawing.Point(891, 527)
        Me.GetLabel18.Name = ResourceStrings.GetString(857908761)
        Me.GetLabel18.Size = New System.Drawing.Size(0, 39)
        Me.GetLabel18.TabIndex = 128
        Me.GetLabel18.UseCompatibleTextRendering = True
        '
        'GetLabel17
        '
        Me.GetLabel17.AutoSize = True
        Me.GetLabel17.BackColor = System.Drawing.Color.Black
        Me.GetLabel17.Font = New System.Drawing.Font(ResourceStrings.GetString(857908893), 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel17.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel17.Location = New System.Drawing.Point(805, 14)
        Me.GetLabel17.Name = ResourceStrings.GetString(857908747)
        Me.GetLabel17.Size = New System.Drawing.Size(86, 37)
        Me.GetLabel17.TabIndex = 127
        Me.GetLabel17.Text = ResourceStrings.GetString(857909245)
        '
        'TextLengthLabel
        '
        Me.TextLengthLabel.AutoSize = True
        Me.TextLengthLabel.BackColor = System.Drawing.Color.Black
        Me.TextLengthLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextLengthLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857908775), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLengthLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.TextLengthLabel.Location = New System.Drawing.Point(993, 427)
        Me.TextLengthLabel.Name = ResourceStrings.GetString(857909216)
        Me.TextLengthLabel.Size = New System.Drawing.Size(169, 44)
        Me.TextLengthLabel.TabIndex = 126
        Me.TextLengthLabel.Text = ResourceStrings.GetString(857909202)
        Me.TextLengthLabel.UseCompatibleTextRendering = True
        '
        'GetLabel15
        '
        Me.GetLabel15.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel15.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel15.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel15.Location = New System.Drawing.Point(206, 0)
        Me.GetLabel15.Name = ResourceStrings.GetString(857909177)
        Me.GetLabel15.Size = New System.Drawing.Size(675, 12)
        Me.GetLabel15.TabIndex = 124
        Me.GetLabel15.Text = ResourceStrings.GetString(857909163)
        '
        'GetLabel13
        '
        Me.GetLabel13.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel13.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel13.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel13.Location = New System.Drawing.Point(897, 12)
        Me.GetLabel13.Name = ResourceStrings.GetString(857909145)
        Me.GetLabel13.Size = New System.Drawing.Size(10, 561)
        Me.GetLabel13.TabIndex = 123
        Me.GetLabel13.Text = ResourceStrings.GetString(857909163)
        '
        'GetLabel10
        '
        Me.GetLabel10.AutoSize = True
        Me.GetLabel10.BackColor = System.Drawing.Color.Black
        Me.GetLabel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel10.Font = New System.Drawing.Font(ResourceStrings.GetString(857908775), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel10.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel10.Location = New System.Drawing.Point(982, 487)
        Me.GetLabel10.Name = ResourceStrings.GetString(857909131)
        Me.GetLabel10.Size = New System.Drawing.Size(169, 44)
        Me.GetLabel10.TabIndex = 118
        Me.GetLabel10.Text = ResourceStrings.GetString(857909202)
        Me.GetLabel10.UseCompatibleTextRendering = True
        '
        'GetLabel14
        '
        Me.GetLabel14.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel14.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel14.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel14.Location = New System.Drawing.Point(12, 578)
        Me.GetLabel14.Name = ResourceStrings.GetString(857909117)
        Me.GetLabel14.Size = New System.Drawing.Size(879, 10)
        Me.GetLabel14.TabIndex = 122
        Me.GetLabel14.Text = ResourceStrings.GetString(857909163)
        '
        'GetLabel11
        '
        Me.GetLabel11.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel11.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel11.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel11.Location = New System.Drawing.Point(37, 105)
        Me.GetLabel11.Name = ResourceStrings.GetString(857909103)
        Me.GetLabel11.Size = New System.Drawing.Size(12, 43)
        Me.GetLabel11.TabIndex = 120
        Me.GetLabel11.Text = ResourceStrings.GetString(857909163)
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.SeparatorLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SeparatorLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SeparatorLabel.Location = New System.Drawing.Point(37, 163)
        Me.SeparatorLabel.Name = ResourceStrings.GetString(857909073)
        Me.SeparatorLabel.Size = New System.Drawing.Size(12, 43)
        Me.SeparatorLabel.TabIndex = 119
        Me.SeparatorLabel.Text = ResourceStrings.GetString(857909163)
        '
        'SetGroupBox
        '
        Me.SetGroupBox.Controls.Add(Me.GetLabel02)
        Me.SetGroupBox.Controls.Add(Me.useEncryptionCheck)
        Me.SetGroupBox.Controls.Add(Me.compressionProgressBar)
        Me.SetGroupBox.Controls.Add(Me.GetLabel03)
        Me.SetGroupBox.Controls.Add(Me.GetLabel04)
        Me.SetGroupBox.Controls.Add(Me.passphraseBox)
        Me.SetGroupBox.Controls.Add(Me.compressionRatioBox)
        Me.SetGroupBox.Controls.Add(Me.GetLabel05)
        Me.SetGroupBox.Controls.Add(Me.GetLabel06)
        Me.SetGroupBox.Controls.Add(Me.suffixBox)
        Me.SetGroupBox.Controls.Add(Me.compressedSizeBox)
        Me.SetGroupBox.Controls.Add(Me.GetLabel07)
        Me.SetGroupBox.Controls.Add(Me.usePrefixSuffixCheck)
        Me.SetGroupBox.Controls.Add(Me.uncompressedSizeBox)
        Me.SetGroupBox.Controls.Add(Me.prefixBox)
        Me.SetGroupBox.Controls.Add(Me.GetLabel08)
        Me.SetGroupBox.Controls.Add(Me.encodingComboBox)
        Me.SetGroupBox.Controls.Add(Me.OptionLabel)
        Me.SetGroupBox.Controls.Add(Me.SettingsGroup)
        Me.SetGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetGroupBox.Location = New System.Drawing.Point(993, 141)
        Me.SetGroupBox.Name = ResourceStrings.GetString(857909059)
        Me.SetGroupBox.Size = New System.Drawing.Size(91, 152)
        Me.SetGroupBox.TabIndex = 117
        Me.SetGroupBox.TabStop = False
        Me.SetGroupBox.Text = ResourceStrings.GetString(857909043)
        Me.SetGroupBox.Visible = False
        '
        'GetLabel02
        '
        Me.GetLabel02.AutoSize = True
        Me.GetLabel02.Location = New System.Drawing.Point(265, 89)
        Me.GetLabel02.Name = ResourceStrings.GetString(857909048)
        Me.GetLabel02.Size = New System.Drawing.Size(91, 21)
        Me.GetLabel02.TabIndex = 23
        Me.GetLabel02.Text = ResourceStrings.GetString(857909037)
        '
        'useEncryptionCheck
        '
        Me.useEncryptionCheck.AutoSize = True
        Me.useEncryptionCheck.Location = New System.Drawing.Point(152, 14)
        Me.useEncryptionCheck.Name = ResourceStrings.GetString(857909019)
        Me.useEncryptionCheck.Size = New System.Drawing.Size(320, 25)
        Me.useEncryptionCheck.TabIndex = 21
        Me.useEncryptionCheck.Text = ResourceStrings.GetString(857908464)
        Me.useEncryptionCheck.UseVisualStyleBackColor = True
        '
        'compressionProgressBar
        '
        Me.compressionProgressBar.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.compressionProgressBar.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.compressionProgressBar.Location = New System.Drawing.Point(112, 103)
        Me.compressionProgressBar.Name = ResourceStrings.GetString(857908419)
        Me.compressionProgressBar.Size = New System.Drawing.Size(74, 23)
        Me.compressionProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.compressionProgressBar.TabIndex = 17
        Me.compressionProgressBar.Visible = False
        '
        'GetLabel03
        '
        Me.GetLabel03.AutoSize = True
        Me.GetLabel03.Location = New System.Drawing.Point(325, 143)
        Me.GetLabel03.Name = ResourceStrings.GetString(857908387)
        Me.GetLabel03.Size = New System.Drawing.Size(41, 21)
        Me.GetLabel03.TabIndex = 9
        Me.GetLabel03.Text = ResourceStrings.GetString(857908372)
        '
        'GetLabel04
        '
        Me.GetLabel04.AutoSize = True
        Me.GetLabel04.Location = New System.Drawing.Point(256, 163)
        Me.GetLabel04.Name = ResourceStrings.GetString(857908376)
        Me.GetLabel04.Size = New System.Drawing.Size(49, 21)
        Me.GetLabel04.TabIndex = 11
        Me.GetLabel04.Text = ResourceStrings.GetString(857908365)
        '
        'passphraseBox
        '
        Me.passphraseBox.BackColor = System.Drawing.Color.White
        Me.passphraseBox.Enabled = False
        Me.passphraseBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passphraseBox.Location = New System.Drawing.Point(280, 120)
        Me.passphraseBox.MaxLength = 214532767
        Me.passphraseBox.Name = ResourceStrings.GetString(857908350)
        Me.passphraseBox.Size = New System.Drawing.Size(141, 20)
        Me.passphraseBox.TabIndex = 22
        '
        'compressionRatioBox
        '
        Me.compressionRatioBox.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.compressionRatioBox.Enabled = False
        Me.compressionRatioBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compressionRatioBox.Location = New System.Drawing.Point(29, 129)
        Me.compressionRatioBox.Name = ResourceStrings.GetString(857908331)
        Me.compressionRatioBox.Size = New System.Drawing.Size(51, 20)
        Me.compressionRatioBox.TabIndex = 10
        Me.compressionRatioBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GetLabel05
        '
        Me.GetLabel05.AutoSize = True
        Me.GetLabel05.Location = New System.Drawing.Point(181, 74)
        Me.GetLabel05.Name = ResourceStrings.GetString(857908303)
        Me.GetLabel05.Size = New System.Drawing.Size(52, 21)
        Me.GetLabel05.TabIndex = 20
        Me.GetLabel05.Text = ResourceStrings.GetString(857908272)
        '
        'GetLabel06
        '
        Me.GetLabel06.AutoSize = True
        Me.GetLabel06.Location = New System.Drawing.Point(233, 133)
        Me.GetLabel06.Name = ResourceStrings.GetString(857908258)
        Me.GetLabel06.Size = New System.Drawing.Size(41, 21)
        Me.GetLabel06.TabIndex = 7
        Me.GetLabel06.Text = ResourceStrings.GetString(857908372)
        '
        'suffixBox
        '
        Me.suffixBox.BackColor = System.Drawing.Color.LightGray
        Me.suffixBox.Enabled = False
        Me.suffixBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suffixBox.Location = New System.Drawing.Point(223, 71)
        Me.suffixBox.Name = ResourceStrings.GetString(857908247)
        Me.suffixBox.Size = New System.Drawing.Size(141, 20)
        Me.suffixBox.TabIndex = 19
        Me.suffixBox.Text = ResourceStrings.GetString(857908228)
        '
        'compressedSizeBox
        '
        Me.compressedSizeBox.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.compressedSizeBox.Enabled = False
        Me.compressedSizeBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compressedSizeBox.Location = New System.Drawing.Point(92, 129)
        Me.compressedSizeBox.Name = ResourceStrings.GetString(857908720)
        Me.compressedSizeBox.Size = New System.Drawing.Size(100, 20)
        Me.compressedSizeBox.TabIndex = 6
        Me.compressedSizeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GetLabel07
        '
        Me.GetLabel07.AutoSize = True
        Me.GetLabel07.Location = New System.Drawing.Point(187, 48)
        Me.GetLabel07.Name = ResourceStrings.GetString(857908694)
        Me.GetLabel07.Size = New System.Drawing.Size(52, 21)
        Me.GetLabel07.TabIndex = 18
        Me.GetLabel07.Text = ResourceStrings.GetString(857908699)
        '
        'usePrefixSuffixCheck
        '
        Me.usePrefixSuffixCheck.AutoSize = True
        Me.usePrefixSuffixCheck.Location = New System.Drawing.Point(29, 163)
        Me.usePrefixSuffixCheck.Name = ResourceStrings.GetString(857908685)
        Me.usePrefixSuffixCheck.Size = New System.Drawing.Size(293, 25)
        Me.usePrefixSuffixCheck.TabIndex = 16
        Me.usePrefixSuffixCheck.Text = ResourceStrings.GetString(857908641)
        Me.usePrefixSuffixCheck.UseVisualStyleBackColor = True
        '
        'uncompressedSizeBox
        '
        Me.uncompressedSizeBox.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.uncompressedSizeBox.Enabled = False
        Me.uncompressedSizeBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uncompressedSizeBox.Location = New System.Drawing.Point(6, 103)
        Me.uncompressedSizeBox.Name = ResourceStrings.GetString(857908594)
        Me.uncompressedSizeBox.Size = New System.Drawing.Size(100, 20)
        Me.uncompressedSizeBox.TabIndex = 8
        Me.uncompressedSizeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'prefixBox
        '
        Me.prefixBox.BackColor = System.Drawing.Color.LightGray
        Me.prefixBox.Enabled = False
        Me.prefixBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prefixBox.Location = New System.Drawing.Point(223, 45)
        Me.prefixBox.Name = ResourceStrings.GetString(857908566)
        Me.prefixBox.Size = New System.Drawing.Size(141, 20)
        Me.prefixBox.TabIndex = 17
        Me.prefixBox.Text = ResourceStrings.GetString(857908551)
        '
        'GetLabel08
        '
        Me.GetLabel08.AutoSize = True
        Me.GetLabel08.Location = New System.Drawing.Point(6, 71)
        Me.GetLabel08.Name = ResourceStrings.GetString(857908530)
        Me.GetLabel08.Size = New System.Drawing.Size(100, 21)
        Me.GetLabel08.TabIndex = 3
        Me.GetLabel08.Text = ResourceStrings.GetString(857908519)
        '
        'encodingComboBox
        '
        Me.encodingComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.encodingComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.encodingComboBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.encodingComboBox.FormattingEnabled = True
        Me.encodingComboBox.Items.AddRange(New Object() {ResourceStrings.GetString(857908501), ResourceStrings.GetString(857908505), ResourceStrings.GetString(857908493), ResourceStrings.GetString(857907953), ResourceStrings.GetString(857907938)})
        Me.encodingComboBox.Location = New System.Drawing.Point(28, 40)
        Me.encodingComboBox.Name = ResourceStrings.GetString(857907927)
        Me.encodingComboBox.Size = New System.Drawing.Size(86, 21)
        Me.encodingComboBox.TabIndex = 14
        Me.encodingComboBox.Text = ResourceStrings.GetString(857908501)
        '
        'OptionLabel
        '
        Me.OptionLabel.AutoSize = True
        Me.OptionLabel.Location = New System.Drawing.Point(25, 24)
        Me.OptionLabel.Name = ResourceStrings.GetString(857907906)
        Me.OptionLabel.Size = New System.Drawing.Size(109, 21)
        Me.OptionLabel.TabIndex = 15
        Me.OptionLabel.Text = ResourceStrings.GetString(857907895)
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.KeyShiftTextBox)
        Me.SettingsGroup.Controls.Add(Me.TextShiftTextBox)
        Me.SettingsGroup.Controls.Add(Me.KeyLengthInput)
        Me.SettingsGroup.Controls.Add(Me.CipherSizeSelector)
        Me.SettingsGroup.Controls.Add(Me.SmallLettersCheckBox)
        Me.SettingsGroup.Controls.Add(Me.CapitalLettersCheckBox)
        Me.SettingsGroup.Controls.Add(Me.DigitsCheckBox)
        Me.SettingsGroup.Controls.Add(Me.UpperCaseCheckBox)
        Me.SettingsGroup.Controls.Add(Me.SymbolsCheckBox)
        Me.SettingsGroup.Controls.Add(Me.KeySizeInput)
        Me.SettingsGroup.Location = New System.Drawing.Point(198, 108)
        Me.SettingsGroup.Name = ResourceStrings.GetString(857907872)
        Me.SettingsGroup.Size = New System.Drawing.Size(11, 32)
        Me.SettingsGroup.TabIndex = 89
        Me.SettingsGroup.TabStop = False
        Me.SettingsGroup.Text = ResourceStrings.GetString(857907856)
        Me.SettingsGroup.Visible = False
        '
        'KeyShiftTextBox
        '
        Me.KeyShiftTextBox.Location = New System.Drawing.Point(5, 113)
        Me.KeyShiftTextBox.Name = ResourceStrings.GetString(857907843)
        Me.KeyShiftTextBox.Size = New System.Drawing.Size(59, 29)
        Me.KeyShiftTextBox.TabIndex = 87
        Me.KeyShiftTextBox.Text = ResourceStrings.GetString(857907829)
        Me.KeyShiftTextBox.UseSystemPasswordChar = True
        Me.KeyShiftTextBox.Visible = False
        '
        'TextShiftTextBox
        '
        Me.TextShiftTextBox.Location = New System.Drawing.Point(33, 43)
        Me.TextShiftTextBox.Name = ResourceStrings.GetString(857907834)
        Me.TextShiftTextBox.Size = New System.Drawing.Size(59, 29)
        Me.TextShiftTextBox.TabIndex = 86
        Me.TextShiftTextBox.Text = ResourceStrings.GetString(857907821)
        Me.TextShiftTextBox.UseSystemPasswordChar = True
        Me.TextShiftTextBox.Visible = False
        '
        'KeyLengthInput
        '
        Me.KeyLengthInput.Location = New System.Drawing.Point(36, 78)
        Me.KeyLengthInput.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.KeyLengthInput.Name = ResourceStrings.GetString(857907794)
        Me.KeyLengthInput.Size = New System.Drawing.Size(61, 29)
        Me.KeyLengthInput.TabIndex = 32
        Me.KeyLengthInput.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'CipherSizeSelector
        '
        Me.CipherSizeSelector.Items.Add(ResourceStrings.GetString(857907791))
        Me.CipherSizeSelector.Items.Add(ResourceStrings.GetString(857907765))
        Me.CipherSizeSelector.Items.Add(ResourceStrings.GetString(857907771))
        Me.CipherSizeSelector.Location = New System.Drawing.Point(129, 91)
        Me.CipherSizeSelector.Name = ResourceStrings.GetString(857907745)
        Me.CipherSizeSelector.ReadOnly = True
        Me.CipherSizeSelector.Size = New System.Drawing.Size(120, 29)
        Me.CipherSizeSelector.TabIndex = 31
        Me.CipherSizeSelector.Text = ResourceStrings.GetString(857907771)
        Me.CipherSizeSelector.Visible = False
        '
        'SmallLettersCheckBox
        '
        Me.SmallLettersCheckBox.Checked = True
        Me.SmallLettersCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SmallLettersCheckBox.Location = New System.Drawing.Point(33, 136)
        Me.SmallLettersCheckBox.Name = ResourceStrings.GetString(857907741)
        Me.SmallLettersCheckBox.Size = New System.Drawing.Size(216, 25)
        Me.SmallLettersCheckBox.TabIndex = 1
        Me.SmallLettersCheckBox.Text = ResourceStrings.GetString(857907725)
        '
        'CapitalLettersCheckBox
        '
        Me.CapitalLettersCheckBox.Checked = True
        Me.CapitalLettersCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CapitalLettersCheckBox.Location = New System.Drawing.Point(33, 167)
        Me.CapitalLettersCheckBox.Name = ResourceStrings.GetString(857908192)
        Me.CapitalLettersCheckBox.Size = New System.Drawing.Size(216, 23)
        Me.CapitalLettersCheckBox.TabIndex = 2
        Me.CapitalLettersCheckBox.Text = ResourceStrings.GetString(857908176)
        '
        'DigitsCheckBox
        '
        Me.DigitsCheckBox.Checked = True
        Me.DigitsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DigitsCheckBox.Location = New System.Drawing.Point(36, 217)
        Me.DigitsCheckBox.Name = ResourceStrings.GetString(857908161)
        Me.DigitsCheckBox.Size = New System.Drawing.Size(216, 25)
        Me.DigitsCheckBox.TabIndex = 3
        Me.DigitsCheckBox.Text = ResourceStrings.GetString(857908145)
        '
        'UpperCaseCheckBox
        '
        Me.UpperCaseCheckBox.Location = New System.Drawing.Point(33, 258)
        Me.UpperCaseCheckBox.Name = ResourceStrings.GetString(857908131)
        Me.UpperCaseCheckBox.Size = New System.Drawing.Size(216, 24)
        Me.UpperCaseCheckBox.TabIndex = 4
        Me.UpperCaseCheckBox.Text = ResourceStrings.GetString(857908115)
        '
        'SymbolsCheckBox
        '
        Me.SymbolsCheckBox.Checked = True
        Me.SymbolsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SymbolsCheckBox.Location = New System.Drawing.Point(33, 298)
        Me.SymbolsCheckBox.Name = ResourceStrings.GetString(857908082)
        Me.SymbolsCheckBox.Size = New System.Drawing.Size(219, 25)
        Me.SymbolsCheckBox.TabIndex = 5
        Me.SymbolsCheckBox.Text = ResourceStrings.GetString(857908066)
        '
        'KeySizeInput
        '
        Me.KeySizeInput.BackColor = System.Drawing.Color.Black
        Me.KeySizeInput.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KeySizeInput.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.KeySizeInput.Location = New System.Drawing.Point(549, 31)
        Me.KeySizeInput.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.KeySizeInput.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.KeySizeInput.Name = ResourceStrings.GetString(857908039)
        Me.KeySizeInput.Size = New System.Drawing.Size(167, 25)
        Me.KeySizeInput.TabIndex = 21
        Me.KeySizeInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KeySizeInput.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ThirdKeyLabel
        '
        Me.ThirdKeyLabel.BackColor = System.Drawing.Color.Black
        Me.ThirdKeyLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThirdKeyLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdKeyLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ThirdKeyLabel.Location = New System.Drawing.Point(58, 220)
        Me.ThirdKeyLabel.Name = ResourceStrings.GetString(857908016)
        Me.ThirdKeyLabel.Size = New System.Drawing.Size(712, 38)
        Me.ThirdKeyLabel.TabIndex = 116
        Me.ThirdKeyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ThirdKeyLabel.UseCompatibleTextRendering = True
        '
        'PadTextBox
        '
        Me.PadTextBox.BackColor = System.Drawing.Color.Black
        Me.PadTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PadTextBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PadTextBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.PadTextBox.Location = New System.Drawing.Point(38, 397)
        Me.PadTextBox.MaxLength = 2147483647
        Me.PadTextBox.Multiline = True
        Me.PadTextBox.Name = ResourceStrings.GetString(857908005)
        Me.PadTextBox.ReadOnly = True
        Me.PadTextBox.Size = New System.Drawing.Size(775, 27)
        Me.PadTextBox.TabIndex = 115
        '
        'SecondLabel
        '
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.BackColor = System.Drawing.Color.Black
        Me.SecondLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SecondLabel.Location = New System.Drawing.Point(121, 43)
        Me.SecondLabel.Name = ResourceStrings.GetString(857907985)
        Me.SecondLabel.Size = New System.Drawing.Size(43, 40)
        Me.SecondLabel.TabIndex = 114
        Me.SecondLabel.Text = ResourceStrings.GetString(857907983)
        Me.SecondLabel.UseCompatibleTextRendering = True
        '
        'NonceLabel
        '
        Me.NonceLabel.AutoSize = True
        Me.NonceLabel.BackColor = System.Drawing.Color.Black
        Me.NonceLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonceLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.NonceLabel.Location = New System.Drawing.Point(106, 42)
        Me.NonceLabel.Name = ResourceStrings.GetString(857907444)
        Me.NonceLabel.Size = New System.Drawing.Size(20, 40)
        Me.NonceLabel.TabIndex = 113
        Me.NonceLabel.Text = ResourceStrings.GetString(857907428)
        Me.NonceLabel.UseCompatibleTextRendering = True
        '
        'MinuteLabel
        '
        Me.MinuteLabel.AutoSize = True
        Me.MinuteLabel.BackColor = System.Drawing.Color.Black
        Me.MinuteLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinuteLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.MinuteLabel.Location = New System.Drawing.Point(70, 43)
        Me.MinuteLabel.Name = ResourceStrings.GetString(857907436)
        Me.MinuteLabel.Size = New System.Drawing.Size(43, 40)
        Me.MinuteLabel.TabIndex = 112
        Me.MinuteLabel.Text = ResourceStrings.GetString(857907983)
        Me.MinuteLabel.UseCompatibleTextRendering = True
        '
        'CounterLabel
        '
        Me.CounterLabel.AutoSize = True
        Me.CounterLabel.BackColor = System.Drawing.Color.Black
        Me.CounterLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.CounterLabel.Location = New System.Drawing.Point(57, 42)
        Me.CounterLabel.Name = ResourceStrings.GetString(857907421)
        Me.CounterLabel.Size = New System.Drawing.Size(20, 40)
        Me.CounterLabel.TabIndex = 111
        Me.CounterLabel.Text = ResourceStrings.GetString(857907428)
        Me.CounterLabel.UseCompatibleTextRendering = True
        '
        'FooterLabel
        '
        Me.FooterLabel.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.FooterLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FooterLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.FooterLabel.Location = New System.Drawing.Point(290, 37)
        Me.FooterLabel.Name = ResourceStrings.GetString(857907405)
        Me.FooterLabel.Size = New System.Drawing.Size(10, 34)
        Me.FooterLabel.TabIndex = 110
        Me.FooterLabel.Text = ResourceStrings.GetString(857909163)
        Me.FooterLabel.UseCompatibleTextRendering = True
        '
        'ValidationLabel
        '
        Me.ValidationLabel.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.ValidationLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ValidationLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidationLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ValidationLabel.Location = New System.Drawing.Point(37, 220)
        Me.ValidationLabel.Name = ResourceStrings.GetString(857907391)
        Me.ValidationLabel.Size = New System.Drawing.Size(12, 43)
        Me.ValidationLabel.TabIndex = 107
        Me.ValidationLabel.Text = ResourceStrings.GetString(857909163)
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.TitleLabel.Location = New System.Drawing.Point(822, 274)
        Me.TitleLabel.Name = ResourceStrings.GetString(857907361)
        Me.TitleLabel.Size = New System.Drawing.Size(12, 209)
        Me.TitleLabel.TabIndex = 106
        Me.TitleLabel.Text = ResourceStrings.GetString(857909163)
        '
        'VersionLabel
        '
        Me.VersionLabel.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.VersionLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VersionLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.VersionLabel.Location = New System.Drawing.Point(12, 273)
        Me.VersionLabel.Name = ResourceStrings.GetString(857907347)
        Me.VersionLabel.Size = New System.Drawing.Size(10, 210)
        Me.VersionLabel.TabIndex = 105
        Me.VersionLabel.Text = ResourceStrings.GetString(857909163)
        '
        'PlainTextBox
        '
        Me.PlainTextBox.BackColor = System.Drawing.Color.Black
        Me.PlainTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PlainTextBox.ContextMenuStrip = Me.ExportOptions
        Me.PlainTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlainTextBox.EnableAutoDragDrop = True
        Me.PlainTextBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.PlainTextBox.Location = New System.Drawing.Point(38, 274)
        Me.PlainTextBox.Name = ResourceStrings.GetString(857907333)
        Me.PlainTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.PlainTextBox.Size = New System.Drawing.Size(775, 109)
        Me.PlainTextBox.TabIndex = 104
        Me.PlainTextBox.Tag = ""
        Me.PlainTextBox.Text = ""
        '
        'ExportOptions
        '
        Me.ExportOptions.Font = New System.Drawing.Font(ResourceStrings.GetString(857908893), 8.0!)
        Me.ExportOptions.ForeColor = System.Drawing.Color.White
        Me.ExportOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.OpenMenuItem, Me.ToolsMenuItem, Me.GetMenuItem04, Me.SaveAndExportMenuItem, Me.ExitMenuItem, Me.PasteMenuItem, Me.CopyMenuItem})
        Me.ExportOptions.SetDropShadow(False)
        Me.ExportOptions.Name = ResourceStrings.GetString(857907339)
        Me.ExportOptions.ShowImageMargin = False
        Me.ExportOptions.Size = New System.Drawing.Size(135, 202)
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveMenuItem})
        Me.FileMenuItem.Name = ResourceStrings.GetString(857907297)
        Me.FileMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.FileMenuItem.Text = ResourceStrings.GetString(857907278)
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SaveMenuItem.Name = ResourceStrings.GetString(857907263)
        Me.SaveMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SaveMenuItem.Text = ResourceStrings.GetString(857907209)
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.saveEncryptedTextMenuItem, Me.SavePadMenuItem, Me.OpenKeysAndTextMenuItem})
        Me.OpenMenuItem.Name = ResourceStrings.GetString(857907678)
        Me.OpenMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.OpenMenuItem.Text = ResourceStrings.GetString(857907642)
        '
        'saveEncryptedTextMenuItem
        '
        Me.saveEncryptedTextMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.saveEncryptedTextMenuItem.Name = ResourceStrings.GetString(857907606)
        Me.saveEncryptedTextMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.saveEncryptedTextMenuItem.Text = ResourceStrings.GetString(857907576)
        '
        'SavePadMenuItem
        '
        Me.SavePadMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SavePadMenuItem.Name = ResourceStrings.GetString(857907547)
        Me.SavePadMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SavePadMenuItem.Text = ResourceStrings.GetString(857907503)
        '
        'OpenKeysAndTextMenuItem
        '
        Me.OpenKeysAndTextMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.OpenKeysAndTextMenuItem.Name = ResourceStrings.GetString(857907456)
        Me.OpenKeysAndTextMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.OpenKeysAndTextMenuItem.Text = ResourceStrings.GetString(857911005)
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreMenuItem, Me.FileWindowMenuItem})
        Me.ToolsMenuItem.Name = ResourceStrings.GetString(857910949)
        Me.ToolsMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ToolsMenuItem.Text = ResourceStrings.GetString(857910938)
        '
        'RestoreMenuItem
        '
        Me.RestoreMenuItem.Enabled = False
        Me.RestoreMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.RestoreMenuItem.Name = ResourceStrings.GetString(857910921)
        Me.RestoreMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.RestoreMenuItem.Text = ResourceStrings.GetString(857910868)
        '
        'FileWindowMenuItem
        '
        Me.FileWindowMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.FileWindowMenuItem.Name = ResourceStrings.GetString(857910851)
        Me.FileWindowMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.FileWindowMenuItem.Text = ResourceStrings.GetString(857910804)
        '
        'GetMenuItem04
        '
        Me.GetMenuItem04.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.paranoidModeMenuItem, Me.SetMenuItem06})
        Me.GetMenuItem04.Name = ResourceStrings.GetString(857911287)
        Me.GetMenuItem04.Size = New System.Drawing.Size(134, 22)
        Me.GetMenuItem04.Text = ResourceStrings.GetString(857911248)
        '
        'paranoidModeMenuItem
        '
        Me.paranoidModeMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParanoidEncryptMenuItem, Me.ParanoidDecryptMenuItem})
        Me.paranoidModeMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.paranoidModeMenuItem.Name = ResourceStrings.GetString(857911245)
        Me.paranoidModeMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.paranoidModeMenuItem.Text = ResourceStrings.GetString(857911200)
        '
        'SetMenuItem06
        '
        Me.SetMenuItem06.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MappedEncryptMenuItem, Me.MappedDecryptMenuItem})
        Me.SetMenuItem06.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SetMenuItem06.Name = ResourceStrings.GetString(857911190)
        Me.SetMenuItem06.Size = New System.Drawing.Size(152, 22)
        Me.SetMenuItem06.Text = ResourceStrings.GetString(857911156)
        '
        'MappedEncryptMenuItem
        '
        Me.MappedEncryptMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.MappedEncryptMenuItem.Name = ResourceStrings.GetString(857911162)
        Me.MappedEncryptMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MappedEncryptMenuItem.Text = ResourceStrings.GetString(857909202)
        '
        'MappedDecryptMenuItem
        '
        Me.MappedDecryptMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.MappedDecryptMenuItem.Name = ResourceStrings.GetString(857911131)
        Me.MappedDecryptMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MappedDecryptMenuItem.Text = ResourceStrings.GetString(857909163)
        '
        'SaveAndExportMenuItem
        '
        Me.SaveAndExportMenuItem.Name = ResourceStrings.GetString(857911078)
        Me.SaveAndExportMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SaveAndExportMenuItem.Text = ResourceStrings.GetString(857911065)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = ResourceStrings.GetString(857911050)
        Me.ExitMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitMenuItem.Text = ResourceStrings.GetString(857910508)
        '
        'PasteMenuItem
        '
        Me.PasteMenuItem.Name = ResourceStrings.GetString(857910480)
        Me.PasteMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.PasteMenuItem.Text = ResourceStrings.GetString(857910450)
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = ResourceStrings.GetString(857910439)
        Me.CopyMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CopyMenuItem.Text = ResourceStrings.GetString(857910425)
        '
        'GenerateKeysLabel
        '
        Me.GenerateKeysLabel.AutoSize = True
        Me.GenerateKeysLabel.BackColor = System.Drawing.Color.Black
        Me.GenerateKeysLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GenerateKeysLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GenerateKeysLabel.Location = New System.Drawing.Point(0, 0)
        Me.GenerateKeysLabel.Name = ResourceStrings.GetString(857910413)
        Me.GenerateKeysLabel.Size = New System.Drawing.Size(111, 27)
        Me.GenerateKeysLabel.TabIndex = 103
        Me.GenerateKeysLabel.Text = ResourceStrings.GetString(857910398)
        Me.GenerateKeysLabel.UseCompatibleTextRendering = True
        '
        'HourLabel
        '
        Me.HourLabel.AutoSize = True
        Me.HourLabel.BackColor = System.Drawing.Color.Black
        Me.HourLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.HourLabel.Location = New System.Drawing.Point(19, 42)
        Me.HourLabel.Name = ResourceStrings.GetString(857910379)
        Me.HourLabel.Size = New System.Drawing.Size(47, 33)
        Me.HourLabel.TabIndex = 102
        Me.HourLabel.Text = ResourceStrings.GetString(857907983)
        '
        'DecryptLabel
        '
        Me.DecryptLabel.AutoSize = True
        Me.DecryptLabel.BackColor = System.Drawing.Color.Black
        Me.DecryptLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DecryptLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptLabel.Location = New System.Drawing.Point(604, 517)
        Me.DecryptLabel.Name = ResourceStrings.GetString(857910365)
        Me.DecryptLabel.Size = New System.Drawing.Size(88, 27)
        Me.DecryptLabel.TabIndex = 100
        Me.DecryptLabel.Text = ResourceStrings.GetString(857909163)
        Me.DecryptLabel.UseCompatibleTextRendering = True
        '
        'EncryptLabel
        '
        Me.EncryptLabel.AutoSize = True
        Me.EncryptLabel.BackColor = System.Drawing.Color.Black
        Me.EncryptLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EncryptLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.EncryptLabel.Location = New System.Drawing.Point(25, 517)
        Me.EncryptLabel.Name = ResourceStrings.GetString(857910326)
        Me.EncryptLabel.Size = New System.Drawing.Size(70, 27)
        Me.EncryptLabel.TabIndex = 99
        Me.EncryptLabel.Text = ResourceStrings.GetString(857909202)
        Me.EncryptLabel.UseCompatibleTextRendering = True
        '
        'ClearLabel
        '
        Me.ClearLabel.AutoSize = True
        Me.ClearLabel.BackColor = System.Drawing.Color.Black
        Me.ClearLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ClearLabel.Location = New System.Drawing.Point(306, 514)
        Me.ClearLabel.Name = ResourceStrings.GetString(857910309)
        Me.ClearLabel.Size = New System.Drawing.Size(89, 27)
        Me.ClearLabel.TabIndex = 98
        Me.ClearLabel.Text = ResourceStrings.GetString(857910868)
        Me.ClearLabel.UseCompatibleTextRendering = True
        '
        'IvLabel
        '
        Me.IvLabel.AutoSize = True
        Me.IvLabel.BackColor = System.Drawing.Color.Black
        Me.IvLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.IvLabel.Location = New System.Drawing.Point(688, 437)
        Me.IvLabel.Name = ResourceStrings.GetString(857910302)
        Me.IvLabel.Size = New System.Drawing.Size(15, 27)
        Me.IvLabel.TabIndex = 97
        Me.IvLabel.Text = ResourceStrings.GetString(857910277)
        Me.IvLabel.UseCompatibleTextRendering = True
        '
        'KeyLabel
        '
        Me.KeyLabel.AutoSize = True
        Me.KeyLabel.BackColor = System.Drawing.Color.Transparent
        Me.KeyLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.KeyLabel.Location = New System.Drawing.Point(91, 427)
        Me.KeyLabel.Name = ResourceStrings.GetString(857910285)
        Me.KeyLabel.Size = New System.Drawing.Size(15, 27)
        Me.KeyLabel.TabIndex = 96
        Me.KeyLabel.Text = ResourceStrings.GetString(857910277)
        Me.KeyLabel.UseCompatibleTextRendering = True
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.BackColor = System.Drawing.Color.Black
        Me.HintLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.HintLabel.Location = New System.Drawing.Point(398, 437)
        Me.HintLabel.Name = ResourceStrings.GetString(857910768)
        Me.HintLabel.Size = New System.Drawing.Size(15, 27)
        Me.HintLabel.TabIndex = 95
        Me.HintLabel.Text = ResourceStrings.GetString(857910277)
        Me.HintLabel.UseCompatibleTextRendering = True
        '
        'DeriveKeysLabel
        '
        Me.DeriveKeysLabel.AutoSize = True
        Me.DeriveKeysLabel.BackColor = System.Drawing.Color.Black
        Me.DeriveKeysLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeriveKeysLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DeriveKeysLabel.Location = New System.Drawing.Point(306, 34)
        Me.DeriveKeysLabel.Name = ResourceStrings.GetString(857910759)
        Me.DeriveKeysLabel.Size = New System.Drawing.Size(112, 27)
        Me.DeriveKeysLabel.TabIndex = 94
        Me.DeriveKeysLabel.Text = ResourceStrings.GetString(857910737)
        Me.DeriveKeysLabel.UseCompatibleTextRendering = True
        '
        'FirstKeyLabel
        '
        Me.FirstKeyLabel.BackColor = System.Drawing.Color.Black
        Me.FirstKeyLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstKeyLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstKeyLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.FirstKeyLabel.Location = New System.Drawing.Point(60, 105)
        Me.FirstKeyLabel.Name = ResourceStrings.GetString(857910730)
        Me.FirstKeyLabel.Size = New System.Drawing.Size(710, 41)
        Me.FirstKeyLabel.TabIndex = 93
        Me.FirstKeyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstKeyLabel.UseCompatibleTextRendering = True
        '
        'SecondKeyLabel
        '
        Me.SecondKeyLabel.BackColor = System.Drawing.Color.Black
        Me.SecondKeyLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondKeyLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondKeyLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SecondKeyLabel.Location = New System.Drawing.Point(58, 161)
        Me.SecondKeyLabel.Name = ResourceStrings.GetString(857910717)
        Me.SecondKeyLabel.Size = New System.Drawing.Size(712, 40)
        Me.SecondKeyLabel.TabIndex = 92
        Me.SecondKeyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecondKeyLabel.UseCompatibleTextRendering = True
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.BackColor = System.Drawing.Color.Black
        Me.StatusLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.StatusLabel.Location = New System.Drawing.Point(784, 56)
        Me.StatusLabel.Name = ResourceStrings.GetString(857910700)
        Me.StatusLabel.Size = New System.Drawing.Size(15, 27)
        Me.StatusLabel.TabIndex = 90
        Me.StatusLabel.Text = ResourceStrings.GetString(857910277)
        Me.StatusLabel.UseCompatibleTextRendering = True
        '
        'ParanoidEncryptMenuItem
        '
        Me.ParanoidEncryptMenuItem.Name = ResourceStrings.GetString(857910687)
        Me.ParanoidEncryptMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ParanoidEncryptMenuItem.Text = ResourceStrings.GetString(857909202)
        '
        'ParanoidDecryptMenuItem
        '
        Me.ParanoidDecryptMenuItem.Name = ResourceStrings.GetString(857910653)
        Me.ParanoidDecryptMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ParanoidDecryptMenuItem.Text = ResourceStrings.GetString(857909163)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 602)
        Me.Controls.Add(Me.WindowSkin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = ResourceStrings.GetString(857910617)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.GetString(857908806)
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.WindowSkin.ResumeLayout(False)
        Me.WindowSkin.PerformLayout()
        Me.SetGroupBox.ResumeLayout(False)
        Me.SetGroupBox.PerformLayout()
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        CType(Me.KeyLengthInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeySizeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExportOptions.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExportDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ClockFontTimer As System.Windows.Forms.Timer
    Friend WithEvents SetBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents KeyFontTimer As System.Windows.Forms.Timer
    Friend WithEvents WindowSkin As SkinControl
    Friend WithEvents GetLabel18 As System.Windows.Forms.Label
    Friend WithEvents GetLabel17 As System.Windows.Forms.Label
    Friend WithEvents TextLengthLabel As System.Windows.Forms.Label
    Friend WithEvents GetLabel15 As System.Windows.Forms.Label
    Friend WithEvents GetLabel13 As System.Windows.Forms.Label
    Friend WithEvents GetLabel10 As System.Windows.Forms.Label
    Friend WithEvents GetLabel14 As System.Windows.Forms.Label
    Friend WithEvents GetLabel11 As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents SetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GetLabel02 As System.Windows.Forms.Label
    Friend WithEvents GetLabel03 As System.Windows.Forms.Label
    Friend WithEvents GetLabel04 As System.Windows.Forms.Label
    Friend WithEvents GetLabel05 As System.Windows.Forms.Label
    Friend WithEvents GetLabel06 As System.Windows.Forms.Label
    Friend WithEvents GetLabel07 As System.Windows.Forms.Label
    Friend WithEvents GetLabel08 As System.Windows.Forms.Label
    Friend WithEvents OptionLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents KeyShiftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextShiftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyLengthInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents CipherSizeSelector As System.Windows.Forms.DomainUpDown
    Friend WithEvents SmallLettersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CapitalLettersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DigitsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpperCaseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SymbolsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents KeySizeInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents ThirdKeyLabel As System.Windows.Forms.Label
    Friend WithEvents PadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents NonceLabel As System.Windows.Forms.Label
    Friend WithEvents MinuteLabel As System.Windows.Forms.Label
    Friend WithEvents CounterLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents ValidationLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents PlainTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ExportOptions As ContextMenuControl
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavePadMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenKeysAndTextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAndExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileWindowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetMenuItem06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MappedEncryptMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MappedDecryptMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerateKeysLabel As System.Windows.Forms.Label
    Friend WithEvents HourLabel As System.Windows.Forms.Label
    Friend WithEvents DecryptLabel As System.Windows.Forms.Label
    Friend WithEvents EncryptLabel As System.Windows.Forms.Label
    Friend WithEvents ClearLabel As System.Windows.Forms.Label
    Friend WithEvents IvLabel As System.Windows.Forms.Label
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents DeriveKeysLabel As System.Windows.Forms.Label
    Friend WithEvents FirstKeyLabel As System.Windows.Forms.Label
    Friend WithEvents SecondKeyLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ParanoidEncryptMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParanoidDecryptMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
