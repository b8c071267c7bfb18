Partial Class BaseTransducer
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim objAvailableDockSides1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkXdr = New System.Windows.Forms.CheckBox()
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
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbS4Unit = New System.Windows.Forms.ComboBox()
        Me.cmbS4Type = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.udS4Value = New System.Windows.Forms.NumericUpDown()
        Me.chkS4Active = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbS3Unit = New System.Windows.Forms.ComboBox()
        Me.cmbS3Type = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.udS3Value = New System.Windows.Forms.NumericUpDown()
        Me.chkS3Active = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbS2Unit = New System.Windows.Forms.ComboBox()
        Me.cmbS2Type = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.udS2Value = New System.Windows.Forms.NumericUpDown()
        Me.chkS2Active = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbS1Unit = New System.Windows.Forms.ComboBox()
        Me.cmbS1Type = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udS1Value = New System.Windows.Forms.NumericUpDown()
        Me.chkS1Active = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.timerTransducer = New System.Windows.Forms.Timer(Me.components)
        Me.tbS1Id = New System.Windows.Forms.TextBox()
        Me.tbS2Id = New System.Windows.Forms.TextBox()
        Me.tbS3Id = New System.Windows.Forms.TextBox()
        Me.tbS4Id = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.udS4Value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.udS3Value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.udS2Value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udS1Value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Location = New System.Drawing.Point(499, 12)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(155, 337)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(31258)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkXdr)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 121)
        Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
        Me.GroupBox7.Size = New System.Drawing.Size(126, 145)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = StringTable.Strings2.GetString(31514)
        '
        'chkXdr
        '
        Me.chkXdr.AutoSize = True
        Me.chkXdr.Checked = True
        Me.chkXdr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkXdr.Location = New System.Drawing.Point(21, 21)
        Me.chkXdr.Name = StringTable.Strings2.GetString(52042)
        Me.chkXdr.Size = New System.Drawing.Size(52, 19)
        Me.chkXdr.TabIndex = 1
        Me.chkXdr.Text = StringTable.Strings2.GetString(52058)
        Me.chkXdr.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 20)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(126, 95)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.Strings2.GetString(14874)
        '
        'strP
        '
        Me.strP.Enabled = False
        Me.strP.Location = New System.Drawing.Point(51, 67)
        Me.strP.Name = StringTable.Strings2.GetString(10238)
        Me.strP.Size = New System.Drawing.Size(57, 21)
        Me.strP.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.strP, StringTable.Strings2.GetString(52068))
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(9, 67)
        Me.optP.Name = StringTable.Strings2.GetString(10250)
        Me.optP.Size = New System.Drawing.Size(36, 19)
        Me.optP.TabIndex = 6
        Me.optP.Text = StringTable.Strings2.GetString(10262)
        Me.ToolTip1.SetToolTip(Me.optP, StringTable.Strings2.GetString(34736))
        Me.optP.UseVisualStyleBackColor = True
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Checked = True
        Me.optII.Location = New System.Drawing.Point(9, 19)
        Me.optII.Name = StringTable.Strings2.GetString(34784)
        Me.optII.Size = New System.Drawing.Size(38, 19)
        Me.optII.TabIndex = 3
        Me.optII.TabStop = True
        Me.optII.Text = StringTable.Strings2.GetString(34798)
        Me.ToolTip1.SetToolTip(Me.optII, StringTable.Strings2.GetString(52136))
        Me.optII.UseVisualStyleBackColor = True
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Location = New System.Drawing.Point(9, 42)
        Me.optNative.Name = StringTable.Strings2.GetString(10270)
        Me.optNative.Size = New System.Drawing.Size(103, 19)
        Me.optNative.TabIndex = 2
        Me.optNative.Text = StringTable.Strings2.GetString(52182)
        Me.ToolTip1.SetToolTip(Me.optNative, StringTable.Strings2.GetString(52212))
        Me.optNative.UseVisualStyleBackColor = True
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(25, 303)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 18
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'tbDesc
        '
        Me.tbDesc.Location = New System.Drawing.Point(162, 9)
        Me.tbDesc.Name = StringTable.Strings2.GetString(13996)
        Me.tbDesc.Size = New System.Drawing.Size(219, 21)
        Me.tbDesc.TabIndex = 58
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
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(499, 356)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 57
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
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
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(328, 356)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(53, 21)
        Me.tbInterval.TabIndex = 52
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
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
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(93, 379)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 54
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(591, 356)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 53
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(96, 355)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(484, 320)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(52252)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.tbS4Id)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.cmbS4Unit)
        Me.GroupBox8.Controls.Add(Me.cmbS4Type)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.udS4Value)
        Me.GroupBox8.Controls.Add(Me.chkS4Active)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 242)
        Me.GroupBox8.Name = StringTable.Strings2.GetString(24898)
        Me.GroupBox8.Size = New System.Drawing.Size(472, 60)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = StringTable.Strings2.GetString(52304)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(134, 12)
        Me.Label10.Name = StringTable.Strings2.GetString(11692)
        Me.Label10.Size = New System.Drawing.Size(33, 15)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = StringTable.Strings2.GetString(52324)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(330, 12)
        Me.Label13.Name = StringTable.Strings2.GetString(11674)
        Me.Label13.Size = New System.Drawing.Size(29, 15)
        Me.Label13.TabIndex = 59
        Me.Label13.Text = StringTable.Strings2.GetString(52336)
        '
        'cmbS4Unit
        '
        Me.cmbS4Unit.FormattingEnabled = True
        Me.cmbS4Unit.Items.AddRange(New Object() {StringTable.Strings2.GetString(52348), StringTable.Strings2.GetString(52380), StringTable.Strings2.GetString(52406), StringTable.Strings2.GetString(52430), StringTable.Strings2.GetString(52452), StringTable.Strings2.GetString(52478), StringTable.Strings2.GetString(52504), StringTable.Strings2.GetString(52532), StringTable.Strings2.GetString(52558), StringTable.Strings2.GetString(52584), StringTable.Strings2.GetString(52612), StringTable.Strings2.GetString(52634), StringTable.Strings2.GetString(52660)})
        Me.cmbS4Unit.Location = New System.Drawing.Point(272, 28)
        Me.cmbS4Unit.Name = StringTable.Strings2.GetString(52686)
        Me.cmbS4Unit.Size = New System.Drawing.Size(100, 23)
        Me.cmbS4Unit.TabIndex = 58
        Me.cmbS4Unit.Text = StringTable.Strings2.GetString(52660)
        Me.ToolTip1.SetToolTip(Me.cmbS4Unit, StringTable.Strings2.GetString(52708))
        '
        'cmbS4Type
        '
        Me.cmbS4Type.FormattingEnabled = True
        Me.cmbS4Type.Items.AddRange(New Object() {StringTable.Strings2.GetString(52756), StringTable.Strings2.GetString(52790), StringTable.Strings2.GetString(52830), StringTable.Strings2.GetString(52868), StringTable.Strings2.GetString(52898), StringTable.Strings2.GetString(52920), StringTable.Strings2.GetString(52948), StringTable.Strings2.GetString(52978), StringTable.Strings2.GetString(53010), StringTable.Strings2.GetString(53038), StringTable.Strings2.GetString(53062), StringTable.Strings2.GetString(53088), StringTable.Strings2.GetString(53114), StringTable.Strings2.GetString(53156)})
        Me.cmbS4Type.Location = New System.Drawing.Point(49, 28)
        Me.cmbS4Type.Name = StringTable.Strings2.GetString(53182)
        Me.cmbS4Type.Size = New System.Drawing.Size(131, 23)
        Me.cmbS4Type.TabIndex = 57
        Me.cmbS4Type.Text = StringTable.Strings2.GetString(53156)
        Me.ToolTip1.SetToolTip(Me.cmbS4Type, StringTable.Strings2.GetString(53204))
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(214, 12)
        Me.Label14.Name = StringTable.Strings2.GetString(14512)
        Me.Label14.Size = New System.Drawing.Size(38, 15)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = StringTable.Strings2.GetString(53258)
        '
        'udS4Value
        '
        Me.udS4Value.DecimalPlaces = 4
        Me.udS4Value.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udS4Value.Location = New System.Drawing.Point(184, 29)
        Me.udS4Value.Maximum = New Decimal(New Integer() {99999999, 0, 0, 262144})
        Me.udS4Value.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147221504})
        Me.udS4Value.Name = StringTable.Strings2.GetString(53272)
        Me.udS4Value.Size = New System.Drawing.Size(82, 21)
        Me.udS4Value.TabIndex = 25
        Me.udS4Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udS4Value, StringTable.Strings2.GetString(53294))
        '
        'chkS4Active
        '
        Me.chkS4Active.AutoSize = True
        Me.chkS4Active.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkS4Active.Location = New System.Drawing.Point(7, 13)
        Me.chkS4Active.Name = StringTable.Strings2.GetString(53330)
        Me.chkS4Active.Size = New System.Drawing.Size(42, 33)
        Me.chkS4Active.TabIndex = 0
        Me.chkS4Active.Text = StringTable.Strings2.GetString(53356)
        Me.chkS4Active.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.tbS3Id)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.cmbS3Unit)
        Me.GroupBox5.Controls.Add(Me.cmbS3Type)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.udS3Value)
        Me.GroupBox5.Controls.Add(Me.chkS3Active)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox5.Name = StringTable.Strings2.GetString(26628)
        Me.GroupBox5.Size = New System.Drawing.Size(472, 60)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringTable.Strings2.GetString(53372)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(134, 12)
        Me.Label7.Name = StringTable.Strings2.GetString(11556)
        Me.Label7.Size = New System.Drawing.Size(33, 15)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = StringTable.Strings2.GetString(52324)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(330, 12)
        Me.Label8.Name = StringTable.Strings2.GetString(11762)
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = StringTable.Strings2.GetString(52336)
        '
        'cmbS3Unit
        '
        Me.cmbS3Unit.FormattingEnabled = True
        Me.cmbS3Unit.Items.AddRange(New Object() {StringTable.Strings2.GetString(52348), StringTable.Strings2.GetString(52380), StringTable.Strings2.GetString(52406), StringTable.Strings2.GetString(52430), StringTable.Strings2.GetString(52452), StringTable.Strings2.GetString(52478), StringTable.Strings2.GetString(52504), StringTable.Strings2.GetString(52532), StringTable.Strings2.GetString(52558), StringTable.Strings2.GetString(52584), StringTable.Strings2.GetString(52612), StringTable.Strings2.GetString(52634), StringTable.Strings2.GetString(52660)})
        Me.cmbS3Unit.Location = New System.Drawing.Point(272, 28)
        Me.cmbS3Unit.Name = StringTable.Strings2.GetString(53392)
        Me.cmbS3Unit.Size = New System.Drawing.Size(100, 23)
        Me.cmbS3Unit.TabIndex = 58
        Me.cmbS3Unit.Text = StringTable.Strings2.GetString(52660)
        Me.ToolTip1.SetToolTip(Me.cmbS3Unit, StringTable.Strings2.GetString(52708))
        '
        'cmbS3Type
        '
        Me.cmbS3Type.FormattingEnabled = True
        Me.cmbS3Type.Items.AddRange(New Object() {StringTable.Strings2.GetString(52756), StringTable.Strings2.GetString(52790), StringTable.Strings2.GetString(52830), StringTable.Strings2.GetString(52868), StringTable.Strings2.GetString(52898), StringTable.Strings2.GetString(52920), StringTable.Strings2.GetString(52948), StringTable.Strings2.GetString(52978), StringTable.Strings2.GetString(53010), StringTable.Strings2.GetString(53038), StringTable.Strings2.GetString(53062), StringTable.Strings2.GetString(53088), StringTable.Strings2.GetString(53114), StringTable.Strings2.GetString(53156)})
        Me.cmbS3Type.Location = New System.Drawing.Point(49, 28)
        Me.cmbS3Type.Name = StringTable.Strings2.GetString(53414)
        Me.cmbS3Type.Size = New System.Drawing.Size(131, 23)
        Me.cmbS3Type.TabIndex = 57
        Me.cmbS3Type.Text = StringTable.Strings2.GetString(53156)
        Me.ToolTip1.SetToolTip(Me.cmbS3Type, StringTable.Strings2.GetString(53204))
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(214, 12)
        Me.Label9.Name = StringTable.Strings2.GetString(14776)
        Me.Label9.Size = New System.Drawing.Size(38, 15)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = StringTable.Strings2.GetString(53258)
        '
        'udS3Value
        '
        Me.udS3Value.DecimalPlaces = 4
        Me.udS3Value.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udS3Value.Location = New System.Drawing.Point(184, 29)
        Me.udS3Value.Maximum = New Decimal(New Integer() {99999999, 0, 0, 262144})
        Me.udS3Value.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147221504})
        Me.udS3Value.Name = StringTable.Strings2.GetString(53436)
        Me.udS3Value.Size = New System.Drawing.Size(82, 21)
        Me.udS3Value.TabIndex = 25
        Me.udS3Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udS3Value, StringTable.Strings2.GetString(53294))
        '
        'chkS3Active
        '
        Me.chkS3Active.AutoSize = True
        Me.chkS3Active.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkS3Active.Location = New System.Drawing.Point(7, 13)
        Me.chkS3Active.Name = StringTable.Strings2.GetString(53458)
        Me.chkS3Active.Size = New System.Drawing.Size(42, 33)
        Me.chkS3Active.TabIndex = 0
        Me.chkS3Active.Text = StringTable.Strings2.GetString(53356)
        Me.chkS3Active.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.tbS2Id)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.cmbS2Unit)
        Me.GroupBox4.Controls.Add(Me.cmbS2Type)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.udS2Value)
        Me.GroupBox4.Controls.Add(Me.chkS2Active)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 98)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
        Me.GroupBox4.Size = New System.Drawing.Size(472, 60)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(53484)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(134, 12)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(33, 15)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = StringTable.Strings2.GetString(52324)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(330, 12)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(29, 15)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = StringTable.Strings2.GetString(52336)
        '
        'cmbS2Unit
        '
        Me.cmbS2Unit.FormattingEnabled = True
        Me.cmbS2Unit.Items.AddRange(New Object() {StringTable.Strings2.GetString(52348), StringTable.Strings2.GetString(52380), StringTable.Strings2.GetString(52406), StringTable.Strings2.GetString(52430), StringTable.Strings2.GetString(52452), StringTable.Strings2.GetString(52478), StringTable.Strings2.GetString(52504), StringTable.Strings2.GetString(52532), StringTable.Strings2.GetString(52558), StringTable.Strings2.GetString(52584), StringTable.Strings2.GetString(52612), StringTable.Strings2.GetString(52634), StringTable.Strings2.GetString(52660)})
        Me.cmbS2Unit.Location = New System.Drawing.Point(272, 28)
        Me.cmbS2Unit.Name = StringTable.Strings2.GetString(53504)
        Me.cmbS2Unit.Size = New System.Drawing.Size(100, 23)
        Me.cmbS2Unit.TabIndex = 58
        Me.cmbS2Unit.Text = StringTable.Strings2.GetString(52660)
        Me.ToolTip1.SetToolTip(Me.cmbS2Unit, StringTable.Strings2.GetString(52708))
        '
        'cmbS2Type
        '
        Me.cmbS2Type.FormattingEnabled = True
        Me.cmbS2Type.Items.AddRange(New Object() {StringTable.Strings2.GetString(52756), StringTable.Strings2.GetString(52790), StringTable.Strings2.GetString(52830), StringTable.Strings2.GetString(52868), StringTable.Strings2.GetString(52898), StringTable.Strings2.GetString(52920), StringTable.Strings2.GetString(52948), StringTable.Strings2.GetString(52978), StringTable.Strings2.GetString(53010), StringTable.Strings2.GetString(53038), StringTable.Strings2.GetString(53062), StringTable.Strings2.GetString(53088), StringTable.Strings2.GetString(53114), StringTable.Strings2.GetString(53156)})
        Me.cmbS2Type.Location = New System.Drawing.Point(49, 28)
        Me.cmbS2Type.Name = StringTable.Strings2.GetString(53526)
        Me.cmbS2Type.Size = New System.Drawing.Size(131, 23)
        Me.cmbS2Type.TabIndex = 57
        Me.cmbS2Type.Text = StringTable.Strings2.GetString(53156)
        Me.ToolTip1.SetToolTip(Me.cmbS2Type, StringTable.Strings2.GetString(53204))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(214, 12)
        Me.Label6.Name = StringTable.Strings2.GetString(9116)
        Me.Label6.Size = New System.Drawing.Size(38, 15)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = StringTable.Strings2.GetString(53258)
        '
        'udS2Value
        '
        Me.udS2Value.DecimalPlaces = 4
        Me.udS2Value.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udS2Value.Location = New System.Drawing.Point(184, 29)
        Me.udS2Value.Maximum = New Decimal(New Integer() {99999999, 0, 0, 262144})
        Me.udS2Value.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147221504})
        Me.udS2Value.Name = StringTable.Strings2.GetString(53548)
        Me.udS2Value.Size = New System.Drawing.Size(82, 21)
        Me.udS2Value.TabIndex = 25
        Me.udS2Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udS2Value, StringTable.Strings2.GetString(53294))
        '
        'chkS2Active
        '
        Me.chkS2Active.AutoSize = True
        Me.chkS2Active.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkS2Active.Location = New System.Drawing.Point(7, 13)
        Me.chkS2Active.Name = StringTable.Strings2.GetString(53570)
        Me.chkS2Active.Size = New System.Drawing.Size(42, 33)
        Me.chkS2Active.TabIndex = 0
        Me.chkS2Active.Text = StringTable.Strings2.GetString(53356)
        Me.chkS2Active.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.tbS1Id)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.cmbS1Unit)
        Me.GroupBox3.Controls.Add(Me.cmbS1Type)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.udS1Value)
        Me.GroupBox3.Controls.Add(Me.chkS1Active)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 26)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(471, 60)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(53596)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(134, 12)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(33, 15)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = StringTable.Strings2.GetString(52324)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(330, 12)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(29, 15)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = StringTable.Strings2.GetString(52336)
        '
        'cmbS1Unit
        '
        Me.cmbS1Unit.FormattingEnabled = True
        Me.cmbS1Unit.Items.AddRange(New Object() {StringTable.Strings2.GetString(52348), StringTable.Strings2.GetString(52380), StringTable.Strings2.GetString(52406), StringTable.Strings2.GetString(52430), StringTable.Strings2.GetString(52452), StringTable.Strings2.GetString(52478), StringTable.Strings2.GetString(52504), StringTable.Strings2.GetString(52532), StringTable.Strings2.GetString(52558), StringTable.Strings2.GetString(52584), StringTable.Strings2.GetString(52612), StringTable.Strings2.GetString(52634), StringTable.Strings2.GetString(52660)})
        Me.cmbS1Unit.Location = New System.Drawing.Point(272, 28)
        Me.cmbS1Unit.Name = StringTable.Strings2.GetString(53616)
        Me.cmbS1Unit.Size = New System.Drawing.Size(100, 23)
        Me.cmbS1Unit.TabIndex = 58
        Me.cmbS1Unit.Text = StringTable.Strings2.GetString(52660)
        Me.ToolTip1.SetToolTip(Me.cmbS1Unit, StringTable.Strings2.GetString(52708))
        '
        'cmbS1Type
        '
        Me.cmbS1Type.FormattingEnabled = True
        Me.cmbS1Type.Items.AddRange(New Object() {StringTable.Strings2.GetString(52756), StringTable.Strings2.GetString(52790), StringTable.Strings2.GetString(52830), StringTable.Strings2.GetString(52868), StringTable.Strings2.GetString(52898), StringTable.Strings2.GetString(52920), StringTable.Strings2.GetString(52948), StringTable.Strings2.GetString(52978), StringTable.Strings2.GetString(53010), StringTable.Strings2.GetString(53038), StringTable.Strings2.GetString(53062), StringTable.Strings2.GetString(53088), StringTable.Strings2.GetString(53114), StringTable.Strings2.GetString(53156)})
        Me.cmbS1Type.Location = New System.Drawing.Point(49, 28)
        Me.cmbS1Type.Name = StringTable.Strings2.GetString(53638)
        Me.cmbS1Type.Size = New System.Drawing.Size(131, 23)
        Me.cmbS1Type.TabIndex = 57
        Me.cmbS1Type.Text = StringTable.Strings2.GetString(53156)
        Me.ToolTip1.SetToolTip(Me.cmbS1Type, StringTable.Strings2.GetString(53204))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(214, 12)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(38, 15)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = StringTable.Strings2.GetString(53258)
        '
        'udS1Value
        '
        Me.udS1Value.DecimalPlaces = 4
        Me.udS1Value.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udS1Value.Location = New System.Drawing.Point(184, 29)
        Me.udS1Value.Maximum = New Decimal(New Integer() {99999999, 0, 0, 262144})
        Me.udS1Value.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147221504})
        Me.udS1Value.Name = StringTable.Strings2.GetString(53660)
        Me.udS1Value.Size = New System.Drawing.Size(82, 21)
        Me.udS1Value.TabIndex = 25
        Me.udS1Value.Tag = StringTable.Strings2.GetString(53682)
        Me.udS1Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udS1Value, StringTable.Strings2.GetString(53294))
        '
        'chkS1Active
        '
        Me.chkS1Active.AutoSize = True
        Me.chkS1Active.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkS1Active.Location = New System.Drawing.Point(7, 13)
        Me.chkS1Active.Name = StringTable.Strings2.GetString(53706)
        Me.chkS1Active.Size = New System.Drawing.Size(42, 33)
        Me.chkS1Active.TabIndex = 0
        Me.chkS1Active.Text = StringTable.Strings2.GetString(53356)
        Me.chkS1Active.UseVisualStyleBackColor = True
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
        'tbS1Id
        '
        Me.tbS1Id.Location = New System.Drawing.Point(377, 30)
        Me.tbS1Id.MaxLength = 12
        Me.tbS1Id.Name = StringTable.Strings2.GetString(53732)
        Me.tbS1Id.Size = New System.Drawing.Size(87, 21)
        Me.tbS1Id.TabIndex = 61
        '
        'tbS2Id
        '
        Me.tbS2Id.Location = New System.Drawing.Point(377, 30)
        Me.tbS2Id.Name = StringTable.Strings2.GetString(53748)
        Me.tbS2Id.Size = New System.Drawing.Size(87, 21)
        Me.tbS2Id.TabIndex = 62
        '
        'tbS3Id
        '
        Me.tbS3Id.Location = New System.Drawing.Point(377, 30)
        Me.tbS3Id.Name = StringTable.Strings2.GetString(53764)
        Me.tbS3Id.Size = New System.Drawing.Size(87, 21)
        Me.tbS3Id.TabIndex = 62
        '
        'tbS4Id
        '
        Me.tbS4Id.Location = New System.Drawing.Point(377, 30)
        Me.tbS4Id.Name = StringTable.Strings2.GetString(53780)
        Me.tbS4Id.Size = New System.Drawing.Size(87, 21)
        Me.tbS4Id.TabIndex = 62
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(380, 13)
        Me.Label15.Name = StringTable.Strings2.GetString(14556)
        Me.Label15.Size = New System.Drawing.Size(54, 15)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = StringTable.Strings2.GetString(14874)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(380, 12)
        Me.Label16.Name = StringTable.Strings2.GetString(14606)
        Me.Label16.Size = New System.Drawing.Size(54, 15)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = StringTable.Strings2.GetString(14874)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(380, 12)
        Me.Label17.Name = StringTable.Strings2.GetString(14660)
        Me.Label17.Size = New System.Drawing.Size(54, 15)
        Me.Label17.TabIndex = 63
        Me.Label17.Text = StringTable.Strings2.GetString(14874)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(380, 12)
        Me.Label18.Name = StringTable.Strings2.GetString(14334)
        Me.Label18.Size = New System.Drawing.Size(54, 15)
        Me.Label18.TabIndex = 63
        Me.Label18.Text = StringTable.Strings2.GetString(14874)
        '
        'timerTransducer
        '
        Me.timerTransducer.Interval = 1000
        '
        'BaseTransducer
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.tbDesc)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.GroupBox1)
        objAvailableDockSides1.AllowDockBottom = False
        objAvailableDockSides1.AllowDockLeft = False
        objAvailableDockSides1.AllowDockRight = False
        objAvailableDockSides1.AllowDockTop = False
        objAvailableDockSides1.AllowFloat = True
        objAvailableDockSides1.AllowTab = True
        Me.DockingRules = objAvailableDockSides1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(53796)
        Me.Size = New System.Drawing.Size(700, 400)
        Me.Tag = StringTable.Strings2.GetString(53682)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.udS4Value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.udS3Value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.udS2Value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.udS1Value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
