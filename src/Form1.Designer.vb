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
        Me.ClipboardTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SetBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.SetTimer = New System.Windows.Forms.Timer(Me._components)
        Me.RunButton = New SkinControl()
        Me.GetLabel18 = New System.Windows.Forms.Label()
        Me.GetLabel17 = New System.Windows.Forms.Label()
        Me.GetLabel16 = New System.Windows.Forms.Label()
        Me.GetLabel15 = New System.Windows.Forms.Label()
        Me.GetLabel13 = New System.Windows.Forms.Label()
        Me.GetLabel10 = New System.Windows.Forms.Label()
        Me.GetLabel14 = New System.Windows.Forms.Label()
        Me.GetLabel11 = New System.Windows.Forms.Label()
        Me.SeparatorLabel = New System.Windows.Forms.Label()
        Me.SetGroupBox = New System.Windows.Forms.GroupBox()
        Me.GetLabel02 = New System.Windows.Forms.Label()
        Me.GetCheckBox01 = New System.Windows.Forms.CheckBox()
        Me.GetProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GetLabel03 = New System.Windows.Forms.Label()
        Me.GetLabel04 = New System.Windows.Forms.Label()
        Me.GetTextBox01 = New System.Windows.Forms.TextBox()
        Me.GetTextBox02 = New System.Windows.Forms.TextBox()
        Me.GetLabel05 = New System.Windows.Forms.Label()
        Me.GetLabel06 = New System.Windows.Forms.Label()
        Me.SetTextBox03 = New System.Windows.Forms.TextBox()
        Me.SetTextBox04 = New System.Windows.Forms.TextBox()
        Me.GetLabel07 = New System.Windows.Forms.Label()
        Me.GetCheckBox02 = New System.Windows.Forms.CheckBox()
        Me.GetTextBox05 = New System.Windows.Forms.TextBox()
        Me.GetTextBox06 = New System.Windows.Forms.TextBox()
        Me.GetLabel08 = New System.Windows.Forms.Label()
        Me.GetComboBox = New System.Windows.Forms.ComboBox()
        Me.OptionLabel = New System.Windows.Forms.Label()
        Me.SettingsGroup = New System.Windows.Forms.GroupBox()
        Me.CipherTextBox = New System.Windows.Forms.TextBox()
        Me.KeyInputBox = New System.Windows.Forms.TextBox()
        Me.ThresholdInput = New System.Windows.Forms.NumericUpDown()
        Me.CipherModeSelector = New System.Windows.Forms.DomainUpDown()
        Me.ShowKeyCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowIvCheckBox = New System.Windows.Forms.CheckBox()
        Me.UseBase64CheckBox = New System.Windows.Forms.CheckBox()
        Me.UpperCaseCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoPadCheckBox = New System.Windows.Forms.CheckBox()
        Me.KeySizeInput = New System.Windows.Forms.NumericUpDown()
        Me.GetLabel01 = New System.Windows.Forms.Label()
        Me.KeyTextBox = New System.Windows.Forms.TextBox()
        Me.SaltLabel = New System.Windows.Forms.Label()
        Me.NonceLabel = New System.Windows.Forms.Label()
        Me.TagLabel = New System.Windows.Forms.Label()
        Me.CounterLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ValidationLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.PlainTextBox = New System.Windows.Forms.RichTextBox()
        Me.ExportOptions = New ContextMenuControl()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetMenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetMenuItem06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetMenuItem08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputLabel = New System.Windows.Forms.Label()
        Me.OutputLabel = New System.Windows.Forms.Label()
        Me.ClearLabel = New System.Windows.Forms.Label()
        Me.DecryptLabel = New System.Windows.Forms.Label()
        Me.ActionLabel = New System.Windows.Forms.Label()
        Me.IvLabel = New System.Windows.Forms.Label()
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.PreviewLabel = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.ClipboardLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.GetMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunButton.SuspendLayout()
        Me.SetGroupBox.SuspendLayout()
        Me.SettingsGroup.SuspendLayout()
        CType(Me.ThresholdInput, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'RunButton
        '
        Me.RunButton.BackColor = System.Drawing.Color.DimGray
        Me.RunButton.SetStartColor(System.Drawing.Color.FromArgb(0, 0, 0))
        Me.RunButton.SetEndColor(System.Drawing.Color.FromArgb(200, 200, 200))
        Me.RunButton.Controls.Add(Me.GetLabel18)
        Me.RunButton.Controls.Add(Me.GetLabel17)
        Me.RunButton.Controls.Add(Me.GetLabel16)
        Me.RunButton.Controls.Add(Me.GetLabel15)
        Me.RunButton.Controls.Add(Me.GetLabel13)
        Me.RunButton.Controls.Add(Me.GetLabel10)
        Me.RunButton.Controls.Add(Me.GetLabel14)
        Me.RunButton.Controls.Add(Me.GetLabel11)
        Me.RunButton.Controls.Add(Me.SeparatorLabel)
        Me.RunButton.Controls.Add(Me.SetGroupBox)
        Me.RunButton.Controls.Add(Me.GetLabel01)
        Me.RunButton.Controls.Add(Me.KeyTextBox)
        Me.RunButton.Controls.Add(Me.SaltLabel)
        Me.RunButton.Controls.Add(Me.NonceLabel)
        Me.RunButton.Controls.Add(Me.TagLabel)
        Me.RunButton.Controls.Add(Me.CounterLabel)
        Me.RunButton.Controls.Add(Me.FooterLabel)
        Me.RunButton.Controls.Add(Me.ValidationLabel)
        Me.RunButton.Controls.Add(Me.TitleLabel)
        Me.RunButton.Controls.Add(Me.VersionLabel)
        Me.RunButton.Controls.Add(Me.PlainTextBox)
        Me.RunButton.Controls.Add(Me.InputLabel)
        Me.RunButton.Controls.Add(Me.OutputLabel)
        Me.RunButton.Controls.Add(Me.ClearLabel)
        Me.RunButton.Controls.Add(Me.DecryptLabel)
        Me.RunButton.Controls.Add(Me.ActionLabel)
        Me.RunButton.Controls.Add(Me.IvLabel)
        Me.RunButton.Controls.Add(Me.KeyLabel)
        Me.RunButton.Controls.Add(Me.HintLabel)
        Me.RunButton.Controls.Add(Me.PreviewLabel)
        Me.RunButton.Controls.Add(Me.ResultLabel)
        Me.RunButton.Controls.Add(Me.ClipboardLabel)
        Me.RunButton.Controls.Add(Me.StatusLabel)
        Me.RunButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RunButton.SetBorderColor(System.Drawing.Color.MediumSpringGreen)
        Me.RunButton.Font = New System.Drawing.Font(ResourceStrings.GetString(857908893), 12.0!)
        Me.RunButton.SetShadowColor(System.Drawing.Color.FromArgb(0, 0, 0))
        Me.RunButton.SetShadow(False)
        Me.RunButton.SetGradient(False)
        Me.RunButton.Location = New System.Drawing.Point(0, 0)
        Me.RunButton.SetTitleColor(System.Drawing.Color.MediumSpringGreen)
        Me.RunButton.Name = ResourceStrings.GetString(857908791)
        Me.RunButton.Size = New System.Drawing.Size(914, 602)
        Me.RunButton.TabIndex = 0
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
        'GetLabel16
        '
        Me.GetLabel16.AutoSize = True
        Me.GetLabel16.BackColor = System.Drawing.Color.Black
        Me.GetLabel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel16.Font = New System.Drawing.Font(ResourceStrings.GetString(857908775), 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel16.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel16.Location = New System.Drawing.Point(993, 427)
        Me.GetLabel16.Name = ResourceStrings.GetString(857909216)
        Me.GetLabel16.Size = New System.Drawing.Size(169, 44)
        Me.GetLabel16.TabIndex = 126
        Me.GetLabel16.Text = ResourceStrings.GetString(857909202)
        Me.GetLabel16.UseCompatibleTextRendering = True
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
        Me.SetGroupBox.Controls.Add(Me.GetCheckBox01)
        Me.SetGroupBox.Controls.Add(Me.GetProgressBar)
        Me.SetGroupBox.Controls.Add(Me.GetLabel03)
        Me.SetGroupBox.Controls.Add(Me.GetLabel04)
        Me.SetGroupBox.Controls.Add(Me.GetTextBox01)
        Me.SetGroupBox.Controls.Add(Me.GetTextBox02)
        Me.SetGroupBox.Controls.Add(Me.GetLabel05)
        Me.SetGroupBox.Controls.Add(Me.GetLabel06)
        Me.SetGroupBox.Controls.Add(Me.SetTextBox03)
        Me.SetGroupBox.Controls.Add(Me.SetTextBox04)
        Me.SetGroupBox.Controls.Add(Me.GetLabel07)
        Me.SetGroupBox.Controls.Add(Me.GetCheckBox02)
        Me.SetGroupBox.Controls.Add(Me.GetTextBox05)
        Me.SetGroupBox.Controls.Add(Me.GetTextBox06)
        Me.SetGroupBox.Controls.Add(Me.GetLabel08)
        Me.SetGroupBox.Controls.Add(Me.GetComboBox)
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
        'GetCheckBox01
        '
        Me.GetCheckBox01.AutoSize = True
        Me.GetCheckBox01.Location = New System.Drawing.Point(152, 14)
        Me.GetCheckBox01.Name = ResourceStrings.GetString(857909019)
        Me.GetCheckBox01.Size = New System.Drawing.Size(320, 25)
        Me.GetCheckBox01.TabIndex = 21
        Me.GetCheckBox01.Text = ResourceStrings.GetString(857908464)
        Me.GetCheckBox01.UseVisualStyleBackColor = True
        '
        'GetProgressBar
        '
        Me.GetProgressBar.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GetProgressBar.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GetProgressBar.Location = New System.Drawing.Point(112, 103)
        Me.GetProgressBar.Name = ResourceStrings.GetString(857908419)
        Me.GetProgressBar.Size = New System.Drawing.Size(74, 23)
        Me.GetProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.GetProgressBar.TabIndex = 17
        Me.GetProgressBar.Visible = False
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
        'GetTextBox01
        '
        Me.GetTextBox01.BackColor = System.Drawing.Color.White
        Me.GetTextBox01.Enabled = False
        Me.GetTextBox01.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTextBox01.Location = New System.Drawing.Point(280, 120)
        Me.GetTextBox01.MaxLength = 214532767
        Me.GetTextBox01.Name = ResourceStrings.GetString(857908350)
        Me.GetTextBox01.Size = New System.Drawing.Size(141, 20)
        Me.GetTextBox01.TabIndex = 22
        '
        'GetTextBox02
        '
        Me.GetTextBox02.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GetTextBox02.Enabled = False
        Me.GetTextBox02.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTextBox02.Location = New System.Drawing.Point(29, 129)
        Me.GetTextBox02.Name = ResourceStrings.GetString(857908331)
        Me.GetTextBox02.Size = New System.Drawing.Size(51, 20)
        Me.GetTextBox02.TabIndex = 10
        Me.GetTextBox02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'SetTextBox03
        '
        Me.SetTextBox03.BackColor = System.Drawing.Color.LightGray
        Me.SetTextBox03.Enabled = False
        Me.SetTextBox03.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetTextBox03.Location = New System.Drawing.Point(223, 71)
        Me.SetTextBox03.Name = ResourceStrings.GetString(857908247)
        Me.SetTextBox03.Size = New System.Drawing.Size(141, 20)
        Me.SetTextBox03.TabIndex = 19
        Me.SetTextBox03.Text = ResourceStrings.GetString(857908228)
        '
        'SetTextBox04
        '
        Me.SetTextBox04.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.SetTextBox04.Enabled = False
        Me.SetTextBox04.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetTextBox04.Location = New System.Drawing.Point(92, 129)
        Me.SetTextBox04.Name = ResourceStrings.GetString(857908720)
        Me.SetTextBox04.Size = New System.Drawing.Size(100, 20)
        Me.SetTextBox04.TabIndex = 6
        Me.SetTextBox04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'GetCheckBox02
        '
        Me.GetCheckBox02.AutoSize = True
        Me.GetCheckBox02.Location = New System.Drawing.Point(29, 163)
        Me.GetCheckBox02.Name = ResourceStrings.GetString(857908685)
        Me.GetCheckBox02.Size = New System.Drawing.Size(293, 25)
        Me.GetCheckBox02.TabIndex = 16
        Me.GetCheckBox02.Text = ResourceStrings.GetString(857908641)
        Me.GetCheckBox02.UseVisualStyleBackColor = True
        '
        'GetTextBox05
        '
        Me.GetTextBox05.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GetTextBox05.Enabled = False
        Me.GetTextBox05.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTextBox05.Location = New System.Drawing.Point(6, 103)
        Me.GetTextBox05.Name = ResourceStrings.GetString(857908594)
        Me.GetTextBox05.Size = New System.Drawing.Size(100, 20)
        Me.GetTextBox05.TabIndex = 8
        Me.GetTextBox05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GetTextBox06
        '
        Me.GetTextBox06.BackColor = System.Drawing.Color.LightGray
        Me.GetTextBox06.Enabled = False
        Me.GetTextBox06.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTextBox06.Location = New System.Drawing.Point(223, 45)
        Me.GetTextBox06.Name = ResourceStrings.GetString(857908566)
        Me.GetTextBox06.Size = New System.Drawing.Size(141, 20)
        Me.GetTextBox06.TabIndex = 17
        Me.GetTextBox06.Text = ResourceStrings.GetString(857908551)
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
        'GetComboBox
        '
        Me.GetComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.GetComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetComboBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetComboBox.FormattingEnabled = True
        Me.GetComboBox.Items.AddRange(New Object() {ResourceStrings.GetString(857908501), ResourceStrings.GetString(857908505), ResourceStrings.GetString(857908493), ResourceStrings.GetString(857907953), ResourceStrings.GetString(857907938)})
        Me.GetComboBox.Location = New System.Drawing.Point(28, 40)
        Me.GetComboBox.Name = ResourceStrings.GetString(857907927)
        Me.GetComboBox.Size = New System.Drawing.Size(86, 21)
        Me.GetComboBox.TabIndex = 14
        Me.GetComboBox.Text = ResourceStrings.GetString(857908501)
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
        Me.SettingsGroup.Controls.Add(Me.CipherTextBox)
        Me.SettingsGroup.Controls.Add(Me.KeyInputBox)
        Me.SettingsGroup.Controls.Add(Me.ThresholdInput)
        Me.SettingsGroup.Controls.Add(Me.CipherModeSelector)
        Me.SettingsGroup.Controls.Add(Me.ShowKeyCheckBox)
        Me.SettingsGroup.Controls.Add(Me.ShowIvCheckBox)
        Me.SettingsGroup.Controls.Add(Me.UseBase64CheckBox)
        Me.SettingsGroup.Controls.Add(Me.UpperCaseCheckBox)
        Me.SettingsGroup.Controls.Add(Me.AutoPadCheckBox)
        Me.SettingsGroup.Controls.Add(Me.KeySizeInput)
        Me.SettingsGroup.Location = New System.Drawing.Point(198, 108)
        Me.SettingsGroup.Name = ResourceStrings.GetString(857907872)
        Me.SettingsGroup.Size = New System.Drawing.Size(11, 32)
        Me.SettingsGroup.TabIndex = 89
        Me.SettingsGroup.TabStop = False
        Me.SettingsGroup.Text = ResourceStrings.GetString(857907856)
        Me.SettingsGroup.Visible = False
        '
        'CipherTextBox
        '
        Me.CipherTextBox.Location = New System.Drawing.Point(5, 113)
        Me.CipherTextBox.Name = ResourceStrings.GetString(857907843)
        Me.CipherTextBox.Size = New System.Drawing.Size(59, 29)
        Me.CipherTextBox.TabIndex = 87
        Me.CipherTextBox.Text = ResourceStrings.GetString(857907829)
        Me.CipherTextBox.UseSystemPasswordChar = True
        Me.CipherTextBox.Visible = False
        '
        'KeyInputBox
        '
        Me.KeyInputBox.Location = New System.Drawing.Point(33, 43)
        Me.KeyInputBox.Name = ResourceStrings.GetString(857907834)
        Me.KeyInputBox.Size = New System.Drawing.Size(59, 29)
        Me.KeyInputBox.TabIndex = 86
        Me.KeyInputBox.Text = ResourceStrings.GetString(857907821)
        Me.KeyInputBox.UseSystemPasswordChar = True
        Me.KeyInputBox.Visible = False
        '
        'ThresholdInput
        '
        Me.ThresholdInput.Location = New System.Drawing.Point(36, 78)
        Me.ThresholdInput.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ThresholdInput.Name = ResourceStrings.GetString(857907794)
        Me.ThresholdInput.Size = New System.Drawing.Size(61, 29)
        Me.ThresholdInput.TabIndex = 32
        Me.ThresholdInput.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'CipherModeSelector
        '
        Me.CipherModeSelector.Items.Add(ResourceStrings.GetString(857907791))
        Me.CipherModeSelector.Items.Add(ResourceStrings.GetString(857907765))
        Me.CipherModeSelector.Items.Add(ResourceStrings.GetString(857907771))
        Me.CipherModeSelector.Location = New System.Drawing.Point(129, 91)
        Me.CipherModeSelector.Name = ResourceStrings.GetString(857907745)
        Me.CipherModeSelector.ReadOnly = True
        Me.CipherModeSelector.Size = New System.Drawing.Size(120, 29)
        Me.CipherModeSelector.TabIndex = 31
        Me.CipherModeSelector.Text = ResourceStrings.GetString(857907771)
        Me.CipherModeSelector.Visible = False
        '
        'ShowKeyCheckBox
        '
        Me.ShowKeyCheckBox.Checked = True
        Me.ShowKeyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowKeyCheckBox.Location = New System.Drawing.Point(33, 136)
        Me.ShowKeyCheckBox.Name = ResourceStrings.GetString(857907741)
        Me.ShowKeyCheckBox.Size = New System.Drawing.Size(216, 25)
        Me.ShowKeyCheckBox.TabIndex = 1
        Me.ShowKeyCheckBox.Text = ResourceStrings.GetString(857907725)
        '
        'ShowIvCheckBox
        '
        Me.ShowIvCheckBox.Checked = True
        Me.ShowIvCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowIvCheckBox.Location = New System.Drawing.Point(33, 167)
        Me.ShowIvCheckBox.Name = ResourceStrings.GetString(857908192)
        Me.ShowIvCheckBox.Size = New System.Drawing.Size(216, 23)
        Me.ShowIvCheckBox.TabIndex = 2
        Me.ShowIvCheckBox.Text = ResourceStrings.GetString(857908176)
        '
        'UseBase64CheckBox
        '
        Me.UseBase64CheckBox.Checked = True
        Me.UseBase64CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UseBase64CheckBox.Location = New System.Drawing.Point(36, 217)
        Me.UseBase64CheckBox.Name = ResourceStrings.GetString(857908161)
        Me.UseBase64CheckBox.Size = New System.Drawing.Size(216, 25)
        Me.UseBase64CheckBox.TabIndex = 3
        Me.UseBase64CheckBox.Text = ResourceStrings.GetString(857908145)
        '
        'UpperCaseCheckBox
        '
        Me.UpperCaseCheckBox.Location = New System.Drawing.Point(33, 258)
        Me.UpperCaseCheckBox.Name = ResourceStrings.GetString(857908131)
        Me.UpperCaseCheckBox.Size = New System.Drawing.Size(216, 24)
        Me.UpperCaseCheckBox.TabIndex = 4
        Me.UpperCaseCheckBox.Text = ResourceStrings.GetString(857908115)
        '
        'AutoPadCheckBox
        '
        Me.AutoPadCheckBox.Checked = True
        Me.AutoPadCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoPadCheckBox.Location = New System.Drawing.Point(33, 298)
        Me.AutoPadCheckBox.Name = ResourceStrings.GetString(857908082)
        Me.AutoPadCheckBox.Size = New System.Drawing.Size(219, 25)
        Me.AutoPadCheckBox.TabIndex = 5
        Me.AutoPadCheckBox.Text = ResourceStrings.GetString(857908066)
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
        'GetLabel01
        '
        Me.GetLabel01.BackColor = System.Drawing.Color.Black
        Me.GetLabel01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetLabel01.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabel01.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetLabel01.Location = New System.Drawing.Point(58, 220)
        Me.GetLabel01.Name = ResourceStrings.GetString(857908016)
        Me.GetLabel01.Size = New System.Drawing.Size(712, 38)
        Me.GetLabel01.TabIndex = 116
        Me.GetLabel01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GetLabel01.UseCompatibleTextRendering = True
        '
        'KeyTextBox
        '
        Me.KeyTextBox.BackColor = System.Drawing.Color.Black
        Me.KeyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KeyTextBox.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyTextBox.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.KeyTextBox.Location = New System.Drawing.Point(38, 397)
        Me.KeyTextBox.MaxLength = 2147483647
        Me.KeyTextBox.Multiline = True
        Me.KeyTextBox.Name = ResourceStrings.GetString(857908005)
        Me.KeyTextBox.ReadOnly = True
        Me.KeyTextBox.Size = New System.Drawing.Size(775, 27)
        Me.KeyTextBox.TabIndex = 115
        '
        'SaltLabel
        '
        Me.SaltLabel.AutoSize = True
        Me.SaltLabel.BackColor = System.Drawing.Color.Black
        Me.SaltLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaltLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SaltLabel.Location = New System.Drawing.Point(121, 43)
        Me.SaltLabel.Name = ResourceStrings.GetString(857907985)
        Me.SaltLabel.Size = New System.Drawing.Size(43, 40)
        Me.SaltLabel.TabIndex = 114
        Me.SaltLabel.Text = ResourceStrings.GetString(857907983)
        Me.SaltLabel.UseCompatibleTextRendering = True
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
        'TagLabel
        '
        Me.TagLabel.AutoSize = True
        Me.TagLabel.BackColor = System.Drawing.Color.Black
        Me.TagLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.TagLabel.Location = New System.Drawing.Point(70, 43)
        Me.TagLabel.Name = ResourceStrings.GetString(857907436)
        Me.TagLabel.Size = New System.Drawing.Size(43, 40)
        Me.TagLabel.TabIndex = 112
        Me.TagLabel.Text = ResourceStrings.GetString(857907983)
        Me.TagLabel.UseCompatibleTextRendering = True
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
        Me.ExportOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.OpenMenuItem, Me.ToolsMenuItem, Me.GetMenuItem04, Me.SetMenuItem01, Me.ExitMenuItem, Me.EditMenuItem, Me.CopyMenuItem})
        Me.ExportOptions.SetDropShadow(False)
        Me.ExportOptions.Name = ResourceStrings.GetString(857907339)
        Me.ExportOptions.ShowImageMargin = False
        Me.ExportOptions.Size = New System.Drawing.Size(135, 202)
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenuItem})
        Me.FileMenuItem.Name = ResourceStrings.GetString(857907297)
        Me.FileMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.FileMenuItem.Text = ResourceStrings.GetString(857907278)
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.AboutMenuItem.Name = ResourceStrings.GetString(857907263)
        Me.AboutMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AboutMenuItem.Text = ResourceStrings.GetString(857907209)
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetMenuItem02, Me.GetMenuItem03, Me.HelpMenuItem})
        Me.OpenMenuItem.Name = ResourceStrings.GetString(857907678)
        Me.OpenMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.OpenMenuItem.Text = ResourceStrings.GetString(857907642)
        '
        'GetMenuItem02
        '
        Me.GetMenuItem02.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetMenuItem02.Name = ResourceStrings.GetString(857907606)
        Me.GetMenuItem02.Size = New System.Drawing.Size(245, 22)
        Me.GetMenuItem02.Text = ResourceStrings.GetString(857907576)
        '
        'GetMenuItem03
        '
        Me.GetMenuItem03.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetMenuItem03.Name = ResourceStrings.GetString(857907547)
        Me.GetMenuItem03.Size = New System.Drawing.Size(245, 22)
        Me.GetMenuItem03.Text = ResourceStrings.GetString(857907503)
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.HelpMenuItem.Name = ResourceStrings.GetString(857907456)
        Me.HelpMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.HelpMenuItem.Text = ResourceStrings.GetString(857911005)
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsMenuItem, Me.GetMenuItem09})
        Me.ToolsMenuItem.Name = ResourceStrings.GetString(857910949)
        Me.ToolsMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ToolsMenuItem.Text = ResourceStrings.GetString(857910938)
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.Enabled = False
        Me.SettingsMenuItem.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SettingsMenuItem.Name = ResourceStrings.GetString(857910921)
        Me.SettingsMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.SettingsMenuItem.Text = ResourceStrings.GetString(857910868)
        '
        'GetMenuItem09
        '
        Me.GetMenuItem09.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetMenuItem09.Name = ResourceStrings.GetString(857910851)
        Me.GetMenuItem09.Size = New System.Drawing.Size(203, 22)
        Me.GetMenuItem09.Text = ResourceStrings.GetString(857910804)
        '
        'GetMenuItem04
        '
        Me.GetMenuItem04.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetMenuItem05, Me.SetMenuItem06})
        Me.GetMenuItem04.Name = ResourceStrings.GetString(857911287)
        Me.GetMenuItem04.Size = New System.Drawing.Size(134, 22)
        Me.GetMenuItem04.Text = ResourceStrings.GetString(857911248)
        '
        'GetMenuItem05
        '
        Me.GetMenuItem05.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetMenuItem10, Me.GetMenuItem11})
        Me.GetMenuItem05.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetMenuItem05.Name = ResourceStrings.GetString(857911245)
        Me.GetMenuItem05.Size = New System.Drawing.Size(152, 22)
        Me.GetMenuItem05.Text = ResourceStrings.GetString(857911200)
        '
        'SetMenuItem06
        '
        Me.SetMenuItem06.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetMenuItem07, Me.SetMenuItem08})
        Me.SetMenuItem06.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SetMenuItem06.Name = ResourceStrings.GetString(857911190)
        Me.SetMenuItem06.Size = New System.Drawing.Size(152, 22)
        Me.SetMenuItem06.Text = ResourceStrings.GetString(857911156)
        '
        'GetMenuItem07
        '
        Me.GetMenuItem07.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.GetMenuItem07.Name = ResourceStrings.GetString(857911162)
        Me.GetMenuItem07.Size = New System.Drawing.Size(132, 22)
        Me.GetMenuItem07.Text = ResourceStrings.GetString(857909202)
        '
        'SetMenuItem08
        '
        Me.SetMenuItem08.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.SetMenuItem08.Name = ResourceStrings.GetString(857911131)
        Me.SetMenuItem08.Size = New System.Drawing.Size(132, 22)
        Me.SetMenuItem08.Text = ResourceStrings.GetString(857909163)
        '
        'SetMenuItem01
        '
        Me.SetMenuItem01.Name = ResourceStrings.GetString(857911078)
        Me.SetMenuItem01.Size = New System.Drawing.Size(134, 22)
        Me.SetMenuItem01.Text = ResourceStrings.GetString(857911065)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = ResourceStrings.GetString(857911050)
        Me.ExitMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitMenuItem.Text = ResourceStrings.GetString(857910508)
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Name = ResourceStrings.GetString(857910480)
        Me.EditMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.EditMenuItem.Text = ResourceStrings.GetString(857910450)
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = ResourceStrings.GetString(857910439)
        Me.CopyMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CopyMenuItem.Text = ResourceStrings.GetString(857910425)
        '
        'InputLabel
        '
        Me.InputLabel.AutoSize = True
        Me.InputLabel.BackColor = System.Drawing.Color.Black
        Me.InputLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InputLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.InputLabel.Location = New System.Drawing.Point(0, 0)
        Me.InputLabel.Name = ResourceStrings.GetString(857910413)
        Me.InputLabel.Size = New System.Drawing.Size(111, 27)
        Me.InputLabel.TabIndex = 103
        Me.InputLabel.Text = ResourceStrings.GetString(857910398)
        Me.InputLabel.UseCompatibleTextRendering = True
        '
        'OutputLabel
        '
        Me.OutputLabel.AutoSize = True
        Me.OutputLabel.BackColor = System.Drawing.Color.Black
        Me.OutputLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.OutputLabel.Location = New System.Drawing.Point(19, 42)
        Me.OutputLabel.Name = ResourceStrings.GetString(857910379)
        Me.OutputLabel.Size = New System.Drawing.Size(47, 33)
        Me.OutputLabel.TabIndex = 102
        Me.OutputLabel.Text = ResourceStrings.GetString(857907983)
        '
        'ClearLabel
        '
        Me.ClearLabel.AutoSize = True
        Me.ClearLabel.BackColor = System.Drawing.Color.Black
        Me.ClearLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ClearLabel.Location = New System.Drawing.Point(604, 517)
        Me.ClearLabel.Name = ResourceStrings.GetString(857910365)
        Me.ClearLabel.Size = New System.Drawing.Size(88, 27)
        Me.ClearLabel.TabIndex = 100
        Me.ClearLabel.Text = ResourceStrings.GetString(857909163)
        Me.ClearLabel.UseCompatibleTextRendering = True
        '
        'DecryptLabel
        '
        Me.DecryptLabel.AutoSize = True
        Me.DecryptLabel.BackColor = System.Drawing.Color.Black
        Me.DecryptLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DecryptLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.DecryptLabel.Location = New System.Drawing.Point(25, 517)
        Me.DecryptLabel.Name = ResourceStrings.GetString(857910326)
        Me.DecryptLabel.Size = New System.Drawing.Size(70, 27)
        Me.DecryptLabel.TabIndex = 99
        Me.DecryptLabel.Text = ResourceStrings.GetString(857909202)
        Me.DecryptLabel.UseCompatibleTextRendering = True
        '
        'ActionLabel
        '
        Me.ActionLabel.AutoSize = True
        Me.ActionLabel.BackColor = System.Drawing.Color.Black
        Me.ActionLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ActionLabel.Location = New System.Drawing.Point(306, 514)
        Me.ActionLabel.Name = ResourceStrings.GetString(857910309)
        Me.ActionLabel.Size = New System.Drawing.Size(89, 27)
        Me.ActionLabel.TabIndex = 98
        Me.ActionLabel.Text = ResourceStrings.GetString(857910868)
        Me.ActionLabel.UseCompatibleTextRendering = True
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
        'PreviewLabel
        '
        Me.PreviewLabel.AutoSize = True
        Me.PreviewLabel.BackColor = System.Drawing.Color.Black
        Me.PreviewLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviewLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.PreviewLabel.Location = New System.Drawing.Point(306, 34)
        Me.PreviewLabel.Name = ResourceStrings.GetString(857910759)
        Me.PreviewLabel.Size = New System.Drawing.Size(112, 27)
        Me.PreviewLabel.TabIndex = 94
        Me.PreviewLabel.Text = ResourceStrings.GetString(857910737)
        Me.PreviewLabel.UseCompatibleTextRendering = True
        '
        'ResultLabel
        '
        Me.ResultLabel.BackColor = System.Drawing.Color.Black
        Me.ResultLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResultLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ResultLabel.Location = New System.Drawing.Point(60, 105)
        Me.ResultLabel.Name = ResourceStrings.GetString(857910730)
        Me.ResultLabel.Size = New System.Drawing.Size(710, 41)
        Me.ResultLabel.TabIndex = 93
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResultLabel.UseCompatibleTextRendering = True
        '
        'ClipboardLabel
        '
        Me.ClipboardLabel.BackColor = System.Drawing.Color.Black
        Me.ClipboardLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClipboardLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(857909186), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClipboardLabel.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.ClipboardLabel.Location = New System.Drawing.Point(58, 161)
        Me.ClipboardLabel.Name = ResourceStrings.GetString(857910717)
        Me.ClipboardLabel.Size = New System.Drawing.Size(712, 40)
        Me.ClipboardLabel.TabIndex = 92
        Me.ClipboardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClipboardLabel.UseCompatibleTextRendering = True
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
        'GetMenuItem10
        '
        Me.GetMenuItem10.Name = ResourceStrings.GetString(857910687)
        Me.GetMenuItem10.Size = New System.Drawing.Size(152, 22)
        Me.GetMenuItem10.Text = ResourceStrings.GetString(857909202)
        '
        'GetMenuItem11
        '
        Me.GetMenuItem11.Name = ResourceStrings.GetString(857910653)
        Me.GetMenuItem11.Size = New System.Drawing.Size(152, 22)
        Me.GetMenuItem11.Text = ResourceStrings.GetString(857909163)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 602)
        Me.Controls.Add(Me.RunButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = ResourceStrings.GetString(857910617)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.GetString(857908806)
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.RunButton.ResumeLayout(False)
        Me.RunButton.PerformLayout()
        Me.SetGroupBox.ResumeLayout(False)
        Me.SetGroupBox.PerformLayout()
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        CType(Me.ThresholdInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeySizeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExportOptions.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExportDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ClipboardTimer As System.Windows.Forms.Timer
    Friend WithEvents SetBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SetTimer As System.Windows.Forms.Timer
    Friend WithEvents RunButton As SkinControl
    Friend WithEvents GetLabel18 As System.Windows.Forms.Label
    Friend WithEvents GetLabel17 As System.Windows.Forms.Label
    Friend WithEvents GetLabel16 As System.Windows.Forms.Label
    Friend WithEvents GetLabel15 As System.Windows.Forms.Label
    Friend WithEvents GetLabel13 As System.Windows.Forms.Label
    Friend WithEvents GetLabel10 As System.Windows.Forms.Label
    Friend WithEvents GetLabel14 As System.Windows.Forms.Label
    Friend WithEvents GetLabel11 As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents SetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GetLabel02 As System.Windows.Forms.Label
    Friend WithEvents GetCheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents GetProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents GetLabel03 As System.Windows.Forms.Label
    Friend WithEvents GetLabel04 As System.Windows.Forms.Label
    Friend WithEvents GetTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents GetLabel05 As System.Windows.Forms.Label
    Friend WithEvents GetLabel06 As System.Windows.Forms.Label
    Friend WithEvents SetTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents SetTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents GetLabel07 As System.Windows.Forms.Label
    Friend WithEvents GetCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents GetTextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents GetLabel08 As System.Windows.Forms.Label
    Friend WithEvents GetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OptionLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CipherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyInputBox As System.Windows.Forms.TextBox
    Friend WithEvents ThresholdInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents CipherModeSelector As System.Windows.Forms.DomainUpDown
    Friend WithEvents ShowKeyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowIvCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UseBase64CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpperCaseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoPadCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents KeySizeInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents GetLabel01 As System.Windows.Forms.Label
    Friend WithEvents KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaltLabel As System.Windows.Forms.Label
    Friend WithEvents NonceLabel As System.Windows.Forms.Label
    Friend WithEvents TagLabel As System.Windows.Forms.Label
    Friend WithEvents CounterLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents ValidationLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents PlainTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ExportOptions As ContextMenuControl
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetMenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetMenuItem06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetMenuItem08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputLabel As System.Windows.Forms.Label
    Friend WithEvents OutputLabel As System.Windows.Forms.Label
    Friend WithEvents ClearLabel As System.Windows.Forms.Label
    Friend WithEvents DecryptLabel As System.Windows.Forms.Label
    Friend WithEvents ActionLabel As System.Windows.Forms.Label
    Friend WithEvents IvLabel As System.Windows.Forms.Label
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents ClipboardLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents GetMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMenuItem11 As System.Windows.Forms.ToolStripMenuItem
End Class
