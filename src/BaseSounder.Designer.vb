Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DockStyle As TD.SandDock.DockingRules
        Me.components = New System.ComponentModel.Container()
        DockStyle = New TD.SandDock.DockingRules()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkDBS = New System.Windows.Forms.CheckBox()
        Me.chkDBK = New System.Windows.Forms.CheckBox()
        Me.chkDPT = New System.Windows.Forms.CheckBox()
        Me.chkDBT = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.strP = New System.Windows.Forms.TextBox()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.optII = New System.Windows.Forms.RadioButton()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.tbDesc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.udMaxRange = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optToKeel = New System.Windows.Forms.RadioButton()
        Me.optToWaterline = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCelsius = New System.Windows.Forms.Label()
        Me.udOffset = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.udRandomVar = New System.Windows.Forms.NumericUpDown()
        Me.optFathoms = New System.Windows.Forms.RadioButton()
        Me.optMeters = New System.Windows.Forms.RadioButton()
        Me.optFeet = New System.Windows.Forms.RadioButton()
        Me.udDepth = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.IntervalUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MaxRangeUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.OffsetUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.RandomVarUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.ChecksumCheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(387, 12)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(155, 337)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(31258)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DbsCheckBox)
        Me.GroupBox7.Controls.Add(Me.DbkCheckBox)
        Me.GroupBox7.Controls.Add(Me.DptCheckBox)
        Me.GroupBox7.Controls.Add(Me.DbtCheckBox)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 120)
        Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
        Me.GroupBox7.Size = New System.Drawing.Size(126, 145)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = StringTable.Strings2.GetString(31514)
        '
        'DbsCheckBox
        '
        Me.DbsCheckBox.AutoSize = True
        Me.DbsCheckBox.Location = New System.Drawing.Point(21, 93)
        Me.DbsCheckBox.Name = StringTable.Strings2.GetString(39462)
        Me.DbsCheckBox.Size = New System.Drawing.Size(51, 19)
        Me.DbsCheckBox.TabIndex = 4
        Me.DbsCheckBox.Text = StringTable.Strings2.GetString(39478)
        Me.DbsCheckBox.UseVisualStyleBackColor = True
        '
        'DbkCheckBox
        '
        Me.DbkCheckBox.AutoSize = True
        Me.DbkCheckBox.Location = New System.Drawing.Point(21, 69)
        Me.DbkCheckBox.Name = StringTable.Strings2.GetString(39488)
        Me.DbkCheckBox.Size = New System.Drawing.Size(51, 19)
        Me.DbkCheckBox.TabIndex = 3
        Me.DbkCheckBox.Text = StringTable.Strings2.GetString(39504)
        Me.DbkCheckBox.UseVisualStyleBackColor = True
        '
        'DptCheckBox
        '
        Me.DptCheckBox.AutoSize = True
        Me.DptCheckBox.Location = New System.Drawing.Point(21, 45)
        Me.DptCheckBox.Name = StringTable.Strings2.GetString(39514)
        Me.DptCheckBox.Size = New System.Drawing.Size(50, 19)
        Me.DptCheckBox.TabIndex = 2
        Me.DptCheckBox.Text = StringTable.Strings2.GetString(39530)
        Me.DptCheckBox.UseVisualStyleBackColor = True
        '
        'DbtCheckBox
        '
        Me.DbtCheckBox.AutoSize = True
        Me.DbtCheckBox.Checked = True
        Me.DbtCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DbtCheckBox.Location = New System.Drawing.Point(21, 21)
        Me.DbtCheckBox.Name = StringTable.Strings2.GetString(39540)
        Me.DbtCheckBox.Size = New System.Drawing.Size(50, 19)
        Me.DbtCheckBox.TabIndex = 1
        Me.DbtCheckBox.Text = StringTable.Strings2.GetString(39556)
        Me.DbtCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PortTextBox)
        Me.GroupBox6.Controls.Add(Me.PortRadioButton)
        Me.GroupBox6.Controls.Add(Me.IIRadioButton)
        Me.GroupBox6.Controls.Add(Me.NativeRadioButton)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 19)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(126, 95)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.Strings2.GetString(14874)
        '
        'PortTextBox
        '
        Me.PortTextBox.Enabled = False
        Me.PortTextBox.Location = New System.Drawing.Point(63, 65)
        Me.PortTextBox.Name = StringTable.Strings2.GetString(10238)
        Me.PortTextBox.Size = New System.Drawing.Size(57, 21)
        Me.PortTextBox.TabIndex = 7
        '
        'PortRadioButton
        '
        Me.PortRadioButton.AutoSize = True
        Me.PortRadioButton.Location = New System.Drawing.Point(21, 65)
        Me.PortRadioButton.Name = StringTable.Strings2.GetString(10250)
        Me.PortRadioButton.Size = New System.Drawing.Size(36, 19)
        Me.PortRadioButton.TabIndex = 6
        Me.PortRadioButton.Text = StringTable.Strings2.GetString(10262)
        Me.ToolTip1.SetToolTip(Me.PortRadioButton, StringTable.Strings2.GetString(34736))
        Me.PortRadioButton.UseVisualStyleBackColor = True
        '
        'IIRadioButton
        '
        Me.IIRadioButton.AutoSize = True
        Me.IIRadioButton.Location = New System.Drawing.Point(21, 19)
        Me.IIRadioButton.Name = StringTable.Strings2.GetString(34784)
        Me.IIRadioButton.Size = New System.Drawing.Size(38, 19)
        Me.IIRadioButton.TabIndex = 3
        Me.IIRadioButton.Text = StringTable.Strings2.GetString(34798)
        Me.IIRadioButton.UseVisualStyleBackColor = True
        '
        'NativeRadioButton
        '
        Me.NativeRadioButton.AutoSize = True
        Me.NativeRadioButton.Checked = True
        Me.NativeRadioButton.Location = New System.Drawing.Point(21, 42)
        Me.NativeRadioButton.Name = StringTable.Strings2.GetString(10270)
        Me.NativeRadioButton.Size = New System.Drawing.Size(94, 19)
        Me.NativeRadioButton.TabIndex = 2
        Me.NativeRadioButton.TabStop = True
        Me.NativeRadioButton.Text = StringTable.Strings2.GetString(39566)
        Me.NativeRadioButton.UseVisualStyleBackColor = True
        '
        'ChecksumCheckBox
        '
        Me.ChecksumCheckBox.AutoSize = True
        Me.ChecksumCheckBox.Checked = True
        Me.ChecksumCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChecksumCheckBox.Location = New System.Drawing.Point(25, 303)
        Me.ChecksumCheckBox.Name = StringTable.Strings2.GetString(5954)
        Me.ChecksumCheckBox.Size = New System.Drawing.Size(106, 19)
        Me.ChecksumCheckBox.TabIndex = 18
        Me.ChecksumCheckBox.Text = StringTable.Strings2.GetString(5980)
        Me.ChecksumCheckBox.UseVisualStyleBackColor = True
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(162, 9)
        Me.DescriptionTextBox.Name = StringTable.Strings2.GetString(13996)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(219, 21)
        Me.DescriptionTextBox.TabIndex = 58
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(124, 12)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'StopButton
        '
        Me.StopButton.Enabled = False
        Me.StopButton.Location = New System.Drawing.Point(383, 355)
        Me.StopButton.Name = StringTable.Strings2.GetString(6008)
        Me.StopButton.Size = New System.Drawing.Size(63, 23)
        Me.StopButton.TabIndex = 57
        Me.StopButton.Text = StringTable.Strings2.GetString(6026)
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(210, 358)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(100, 15)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'IntervalUpDown
        '
        Me.IntervalUpDown.DecimalPlaces = 2
        Me.IntervalUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.IntervalUpDown.Location = New System.Drawing.Point(316, 356)
        Me.IntervalUpDown.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.IntervalUpDown.Name = StringTable.Strings2.GetString(10366)
        Me.IntervalUpDown.Size = New System.Drawing.Size(56, 21)
        Me.IntervalUpDown.TabIndex = 52
        Me.IntervalUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.IntervalUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(61, 360)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 55
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'PortParametersLabel
        '
        Me.PortParametersLabel.AutoSize = True
        Me.PortParametersLabel.Location = New System.Drawing.Point(93, 379)
        Me.PortParametersLabel.Name = StringTable.Strings2.GetString(6140)
        Me.PortParametersLabel.Size = New System.Drawing.Size(0, 15)
        Me.PortParametersLabel.TabIndex = 54
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(475, 355)
        Me.StartButton.Name = StringTable.Strings2.GetString(6072)
        Me.StartButton.Size = New System.Drawing.Size(63, 23)
        Me.StartButton.TabIndex = 53
        Me.StartButton.Text = StringTable.Strings2.GetString(6092)
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'SelectedPortComboBox
        '
        Me.SelectedPortComboBox.FormattingEnabled = True
        Me.SelectedPortComboBox.Location = New System.Drawing.Point(96, 355)
        Me.SelectedPortComboBox.Name = StringTable.Strings2.GetString(6106)
        Me.SelectedPortComboBox.Size = New System.Drawing.Size(87, 23)
        Me.SelectedPortComboBox.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(372, 320)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(10390)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.MaxRangeUpDown)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 233)
        Me.GroupBox5.Name = StringTable.Strings2.GetString(26628)
        Me.GroupBox5.Size = New System.Drawing.Size(356, 75)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringTable.Strings2.GetString(39594)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(66, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = StringTable.Strings2.GetString(39650)
        '
        'MaxRangeUpDown
        '
        Me.MaxRangeUpDown.DecimalPlaces = 1
        Me.MaxRangeUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.MaxRangeUpDown.Location = New System.Drawing.Point(9, 39)
        Me.MaxRangeUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.MaxRangeUpDown.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.MaxRangeUpDown.Name = StringTable.Strings2.GetString(39672)
        Me.MaxRangeUpDown.Size = New System.Drawing.Size(67, 21)
        Me.MaxRangeUpDown.TabIndex = 8
        Me.MaxRangeUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ToKeelRadioButton)
        Me.GroupBox4.Controls.Add(Me.ToWaterlineRadioButton)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.CelsiusLabel)
        Me.GroupBox4.Controls.Add(Me.OffsetUpDown)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 155)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
        Me.GroupBox4.Size = New System.Drawing.Size(356, 75)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(39696)
        '
        'ToKeelRadioButton
        '
        Me.ToKeelRadioButton.AutoSize = True
        Me.ToKeelRadioButton.Location = New System.Drawing.Point(285, 37)
        Me.ToKeelRadioButton.Name = StringTable.Strings2.GetString(39762)
        Me.ToKeelRadioButton.Size = New System.Drawing.Size(65, 19)
        Me.ToKeelRadioButton.TabIndex = 12
        Me.ToKeelRadioButton.Text = StringTable.Strings2.GetString(39784)
        Me.ToKeelRadioButton.UseVisualStyleBackColor = True
        '
        'ToWaterlineRadioButton
        '
        Me.ToWaterlineRadioButton.AutoSize = True
        Me.ToWaterlineRadioButton.Checked = True
        Me.ToWaterlineRadioButton.Location = New System.Drawing.Point(170, 37)
        Me.ToWaterlineRadioButton.Name = StringTable.Strings2.GetString(39802)
        Me.ToWaterlineRadioButton.Size = New System.Drawing.Size(92, 19)
        Me.ToWaterlineRadioButton.TabIndex = 11
        Me.ToWaterlineRadioButton.TabStop = True
        Me.ToWaterlineRadioButton.Text = StringTable.Strings2.GetString(39834)
        Me.ToWaterlineRadioButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 23)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(38, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = StringTable.Strings2.GetString(39862)
        '
        'CelsiusLabel
        '
        Me.CelsiusLabel.AutoSize = True
        Me.CelsiusLabel.Location = New System.Drawing.Point(82, 41)
        Me.CelsiusLabel.Name = StringTable.Strings2.GetString(39878)
        Me.CelsiusLabel.Size = New System.Drawing.Size(45, 15)
        Me.CelsiusLabel.TabIndex = 9
        Me.CelsiusLabel.Text = StringTable.Strings2.GetString(39902)
        '
        'OffsetUpDown
        '
        Me.OffsetUpDown.DecimalPlaces = 1
        Me.OffsetUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.OffsetUpDown.Location = New System.Drawing.Point(9, 39)
        Me.OffsetUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.OffsetUpDown.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.OffsetUpDown.Name = StringTable.Strings2.GetString(39918)
        Me.OffsetUpDown.Size = New System.Drawing.Size(67, 21)
        Me.OffsetUpDown.TabIndex = 8
        Me.OffsetUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.RandomVarUpDown)
        Me.GroupBox3.Controls.Add(Me.FathomsRadioButton)
        Me.GroupBox3.Controls.Add(Me.MetersRadioButton)
        Me.GroupBox3.Controls.Add(Me.FeetRadioButton)
        Me.GroupBox3.Controls.Add(Me.DepthUpDown)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(356, 130)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(39938)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 107)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 81)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(215, 15)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = StringTable.Strings2.GetString(39964)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 32)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(40, 15)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = StringTable.Strings2.GetString(40042)
        '
        'RandomVarUpDown
        '
        Me.RandomVarUpDown.Location = New System.Drawing.Point(297, 79)
        Me.RandomVarUpDown.Name = StringTable.Strings2.GetString(40056)
        Me.RandomVarUpDown.Size = New System.Drawing.Size(49, 21)
        Me.RandomVarUpDown.TabIndex = 12
        Me.RandomVarUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FathomsRadioButton
        '
        Me.FathomsRadioButton.AutoSize = True
        Me.FathomsRadioButton.Location = New System.Drawing.Point(285, 51)
        Me.FathomsRadioButton.Name = StringTable.Strings2.GetString(40082)
        Me.FathomsRadioButton.Size = New System.Drawing.Size(73, 19)
        Me.FathomsRadioButton.TabIndex = 11
        Me.FathomsRadioButton.Text = StringTable.Strings2.GetString(40106)
        Me.FathomsRadioButton.UseVisualStyleBackColor = True
        '
        'MetersRadioButton
        '
        Me.MetersRadioButton.AutoSize = True
        Me.MetersRadioButton.Location = New System.Drawing.Point(196, 51)
        Me.MetersRadioButton.Name = StringTable.Strings2.GetString(40124)
        Me.MetersRadioButton.Size = New System.Drawing.Size(63, 19)
        Me.MetersRadioButton.TabIndex = 10
        Me.MetersRadioButton.Text = StringTable.Strings2.GetString(39902)
        Me.MetersRadioButton.UseVisualStyleBackColor = True
        '
        'FeetRadioButton
        '
        Me.FeetRadioButton.AutoSize = True
        Me.FeetRadioButton.Checked = True
        Me.FeetRadioButton.Location = New System.Drawing.Point(118, 51)
        Me.FeetRadioButton.Name = StringTable.Strings2.GetString(40146)
        Me.FeetRadioButton.Size = New System.Drawing.Size(49, 19)
        Me.FeetRadioButton.TabIndex = 9
        Me.FeetRadioButton.TabStop = True
        Me.FeetRadioButton.Text = StringTable.Strings2.GetString(40164)
        Me.FeetRadioButton.UseVisualStyleBackColor = True
        '
        'DepthUpDown
        '
        Me.DepthUpDown.DecimalPlaces = 1
        Me.DepthUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.DepthUpDown.Location = New System.Drawing.Point(40, 48)
        Me.DepthUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DepthUpDown.Name = StringTable.Strings2.GetString(40176)
        Me.DepthUpDown.Size = New System.Drawing.Size(67, 21)
        Me.DepthUpDown.TabIndex = 8
        Me.DepthUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = StringTable.Strings2.GetString(6178)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'tsFloat
        '
        Me.tsFloat.Name = StringTable.Strings2.GetString(6216)
        Me.tsFloat.Size = New System.Drawing.Size(148, 22)
        Me.tsFloat.Text = StringTable.Strings2.GetString(6234)
        '
        'tsDock
        '
        Me.tsDock.Name = StringTable.Strings2.GetString(6262)
        Me.tsDock.Size = New System.Drawing.Size(148, 22)
        Me.tsDock.Text = StringTable.Strings2.GetString(6278)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = StringTable.Strings2.GetString(6304)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = StringTable.Strings2.GetString(6346)
        Me.tsClose.Size = New System.Drawing.Size(148, 22)
        Me.tsClose.Text = StringTable.Strings2.GetString(6364)
        '
        'BaseSounder
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.IntervalUpDown)
        Me.Controls.Add(Me.PortParametersLabel)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.SelectedPortComboBox)
        Me.Controls.Add(Me.GroupBox1)
        DockStyle.AllowDockBottom = False
        DockStyle.AllowDockLeft = False
        DockStyle.AllowDockRight = False
        DockStyle.AllowDockTop = False
        DockStyle.AllowFloat = True
        DockStyle.AllowTab = True
        Me.DockingRules = DockStyle
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(40194)
        Me.Tag = StringTable.Strings2.GetString(40220)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.IntervalUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.MaxRangeUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.OffsetUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.RandomVarUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
