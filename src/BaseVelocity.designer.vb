Partial Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Rules As TD.SandDock.DockingRules
Me.components = New System.ComponentModel.Container
Rules = New TD.SandDock.DockingRules
Me.GroupBox2 = New System.Windows.Forms.GroupBox
Me.grpLinkToHeading = New System.Windows.Forms.GroupBox
Me.cmbAvailableHeading = New System.Windows.Forms.ComboBox
Me.chkDynamic = New System.Windows.Forms.CheckBox
Me.GroupBox7 = New System.Windows.Forms.GroupBox
Me.chkVBW = New System.Windows.Forms.CheckBox
Me.chkVLW = New System.Windows.Forms.CheckBox
Me.chkVHW = New System.Windows.Forms.CheckBox
Me.GroupBox6 = New System.Windows.Forms.GroupBox
Me.strP = New System.Windows.Forms.TextBox
Me.optP = New System.Windows.Forms.RadioButton
Me.optII = New System.Windows.Forms.RadioButton
Me.optNative = New System.Windows.Forms.RadioButton
Me.chkChecksum = New System.Windows.Forms.CheckBox
Me.tbDesc = New System.Windows.Forms.TextBox
Me.Label12 = New System.Windows.Forms.Label
Me.btnStop = New System.Windows.Forms.Button
Me.Label11 = New System.Windows.Forms.Label
Me.tbInterval = New System.Windows.Forms.NumericUpDown
Me.Label100 = New System.Windows.Forms.Label
Me.lblPortParameters = New System.Windows.Forms.Label
Me.btnStart = New System.Windows.Forms.Button
Me.cmbSelectedPort = New System.Windows.Forms.ComboBox
Me.GroupBox1 = New System.Windows.Forms.GroupBox
Me.GroupBox9 = New System.Windows.Forms.GroupBox
Me.Label15 = New System.Windows.Forms.Label
Me.cmbSternSpeedWaterValid = New System.Windows.Forms.ComboBox
Me.Label14 = New System.Windows.Forms.Label
Me.cmbSternSpeedGroundValid = New System.Windows.Forms.ComboBox
Me.Label8 = New System.Windows.Forms.Label
Me.Label9 = New System.Windows.Forms.Label
Me.udSternSpeedWater = New System.Windows.Forms.NumericUpDown
Me.udSternSpeedGround = New System.Windows.Forms.NumericUpDown
Me.GroupBox8 = New System.Windows.Forms.GroupBox
Me.Label13 = New System.Windows.Forms.Label
Me.cmbGroundSpeedValid = New System.Windows.Forms.ComboBox
Me.Label4 = New System.Windows.Forms.Label
Me.Label5 = New System.Windows.Forms.Label
Me.udGroundSpeedTrans = New System.Windows.Forms.NumericUpDown
Me.udGroundSpeedLong = New System.Windows.Forms.NumericUpDown
Me.GroupBox5 = New System.Windows.Forms.GroupBox
Me.udTotal = New System.Windows.Forms.NumericUpDown
Me.udTrip = New System.Windows.Forms.NumericUpDown
Me.Label7 = New System.Windows.Forms.Label
Me.Label6 = New System.Windows.Forms.Label
Me.Button1 = New System.Windows.Forms.Button
Me.btnResetTrip = New System.Windows.Forms.Button
Me.GroupBox4 = New System.Windows.Forms.GroupBox
Me.Label10 = New System.Windows.Forms.Label
Me.cmbWaterspeedValid = New System.Windows.Forms.ComboBox
Me.Label3 = New System.Windows.Forms.Label
Me.Label2 = New System.Windows.Forms.Label
Me.udWaterSpeedTrans = New System.Windows.Forms.NumericUpDown
Me.udWaterSpeedLong = New System.Windows.Forms.NumericUpDown
Me.GroupBox3 = New System.Windows.Forms.GroupBox
Me.Label1 = New System.Windows.Forms.Label
Me.udOffset = New System.Windows.Forms.NumericUpDown
Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem
Me.tsDock = New System.Windows.Forms.ToolStripMenuItem
Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
Me.tsClose = New System.Windows.Forms.ToolStripMenuItem
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.GroupBox2.SuspendLayout()
Me.grpLinkToHeading.SuspendLayout()
Me.GroupBox7.SuspendLayout()
Me.GroupBox6.SuspendLayout()
CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupBox1.SuspendLayout()
Me.GroupBox9.SuspendLayout()
CType(Me.udSternSpeedWater, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.udSternSpeedGround, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupBox8.SuspendLayout()
CType(Me.udGroundSpeedTrans, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.udGroundSpeedLong, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupBox5.SuspendLayout()
CType(Me.udTotal, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.udTrip, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupBox4.SuspendLayout()
CType(Me.udWaterSpeedTrans, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.udWaterSpeedLong, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupBox3.SuspendLayout()
CType(Me.udOffset, System.ComponentModel.ISupportInitialize).BeginInit()
Me.ContextMenuStrip1.SuspendLayout()
Me.SuspendLayout()
'
'GroupBox2
'
Me.GroupBox2.Controls.Add(Me.grpLinkToHeading)
Me.GroupBox2.Controls.Add(Me.GroupBox7)
Me.GroupBox2.Controls.Add(Me.GroupBox6)
Me.GroupBox2.Controls.Add(Me.chkChecksum)
Me.GroupBox2.Location = New System.Drawing.Point(406, 12)
Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
Me.GroupBox2.Size = New System.Drawing.Size(169, 337)
Me.GroupBox2.TabIndex = 60
Me.GroupBox2.TabStop = False
Me.GroupBox2.Text = StringTable.Strings2.GetString(31258)
'
'grpLinkToHeading
'
Me.grpLinkToHeading.Controls.Add(Me.cmbAvailableHeading)
Me.grpLinkToHeading.Controls.Add(Me.chkDynamic)
Me.grpLinkToHeading.Location = New System.Drawing.Point(14, 227)
Me.grpLinkToHeading.Name = StringTable.Strings2.GetString(41016)
Me.grpLinkToHeading.Size = New System.Drawing.Size(141, 70)
Me.grpLinkToHeading.TabIndex = 23
Me.grpLinkToHeading.TabStop = False
Me.grpLinkToHeading.Text = StringTable.Strings2.GetString(41052)
Me.grpLinkToHeading.Visible = False
'
'cmbAvailableHeading
'
Me.cmbAvailableHeading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbAvailableHeading.FormattingEnabled = True
Me.cmbAvailableHeading.Location = New System.Drawing.Point(11, 39)
Me.cmbAvailableHeading.Name = StringTable.Strings2.GetString(41092)
Me.cmbAvailableHeading.Size = New System.Drawing.Size(119, 23)
Me.cmbAvailableHeading.TabIndex = 18
Me.ToolTip1.SetToolTip(Me.cmbAvailableHeading, StringTable.Strings2.GetString(41134))
Me.cmbAvailableHeading.Visible = False
'
'chkDynamic
'
Me.chkDynamic.AutoSize = True
Me.chkDynamic.Location = New System.Drawing.Point(11, 18)
Me.chkDynamic.Name = StringTable.Strings2.GetString(10552)
Me.chkDynamic.Size = New System.Drawing.Size(62, 19)
Me.chkDynamic.TabIndex = 17
Me.chkDynamic.Text = StringTable.Strings2.GetString(10576)
Me.ToolTip1.SetToolTip(Me.chkDynamic, StringTable.Strings2.GetString(10594))
Me.chkDynamic.UseVisualStyleBackColor = True
'
'GroupBox7
'
Me.GroupBox7.Controls.Add(Me.chkVBW)
Me.GroupBox7.Controls.Add(Me.chkVLW)
Me.GroupBox7.Controls.Add(Me.chkVHW)
Me.GroupBox7.Location = New System.Drawing.Point(14, 121)
Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
Me.GroupBox7.Size = New System.Drawing.Size(141, 99)
Me.GroupBox7.TabIndex = 22
Me.GroupBox7.TabStop = False
Me.GroupBox7.Text = StringTable.Strings2.GetString(31514)
'
'chkVBW
'
Me.chkVBW.AutoSize = True
Me.chkVBW.Location = New System.Drawing.Point(21, 69)
Me.chkVBW.Name = StringTable.Strings2.GetString(41234)
Me.chkVBW.Size = New System.Drawing.Size(52, 19)
Me.chkVBW.TabIndex = 3
Me.chkVBW.Text = StringTable.Strings2.GetString(41250)
Me.chkVBW.UseVisualStyleBackColor = True
'
'chkVLW
'
Me.chkVLW.AutoSize = True
Me.chkVLW.Location = New System.Drawing.Point(21, 45)
Me.chkVLW.Name = StringTable.Strings2.GetString(41260)
Me.chkVLW.Size = New System.Drawing.Size(51, 19)
Me.chkVLW.TabIndex = 2
Me.chkVLW.Text = StringTable.Strings2.GetString(41276)
Me.chkVLW.UseVisualStyleBackColor = True
'
'chkVHW
'
Me.chkVHW.AutoSize = True
Me.chkVHW.Location = New System.Drawing.Point(21, 21)
Me.chkVHW.Name = StringTable.Strings2.GetString(41286)
Me.chkVHW.Size = New System.Drawing.Size(53, 19)
Me.chkVHW.TabIndex = 1
Me.chkVHW.Text = StringTable.Strings2.GetString(41302)
Me.chkVHW.UseVisualStyleBackColor = True
'
'GroupBox6
'
Me.GroupBox6.Controls.Add(Me.strP)
Me.GroupBox6.Controls.Add(Me.optP)
Me.GroupBox6.Controls.Add(Me.optII)
Me.GroupBox6.Controls.Add(Me.optNative)
Me.GroupBox6.Location = New System.Drawing.Point(14, 20)
Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
Me.GroupBox6.Size = New System.Drawing.Size(141, 95)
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
Me.optII.Location = New System.Drawing.Point(9, 19)
Me.optII.Name = StringTable.Strings2.GetString(34784)
Me.optII.Size = New System.Drawing.Size(38, 19)
Me.optII.TabIndex = 3
Me.optII.Text = StringTable.Strings2.GetString(34798)
Me.optII.UseVisualStyleBackColor = True
'
'optNative
'
Me.optNative.AutoSize = True
Me.optNative.Checked = True
Me.optNative.Location = New System.Drawing.Point(9, 42)
Me.optNative.Name = StringTable.Strings2.GetString(10270)
Me.optNative.Size = New System.Drawing.Size(121, 19)
Me.optNative.TabIndex = 2
Me.optNative.TabStop = True
Me.optNative.Text = StringTable.Strings2.GetString(41312)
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
Me.btnStop.Location = New System.Drawing.Point(406, 356)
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
Me.btnStart.Location = New System.Drawing.Point(498, 356)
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
Me.GroupBox1.Controls.Add(Me.GroupBox9)
Me.GroupBox1.Controls.Add(Me.GroupBox8)
Me.GroupBox1.Controls.Add(Me.GroupBox5)
Me.GroupBox1.Controls.Add(Me.GroupBox4)
Me.GroupBox1.Controls.Add(Me.GroupBox3)
Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
Me.GroupBox1.Size = New System.Drawing.Size(391, 320)
Me.GroupBox1.TabIndex = 50
Me.GroupBox1.TabStop = False
Me.GroupBox1.Text = StringTable.Strings2.GetString(10390)
'
'GroupBox9
'
Me.GroupBox9.Controls.Add(Me.Label15)
Me.GroupBox9.Controls.Add(Me.cmbSternSpeedWaterValid)
Me.GroupBox9.Controls.Add(Me.Label14)
Me.GroupBox9.Controls.Add(Me.cmbSternSpeedGroundValid)
Me.GroupBox9.Controls.Add(Me.Label8)
Me.GroupBox9.Controls.Add(Me.Label9)
Me.GroupBox9.Controls.Add(Me.udSternSpeedWater)
Me.GroupBox9.Controls.Add(Me.udSternSpeedGround)
Me.GroupBox9.Location = New System.Drawing.Point(8, 191)
Me.GroupBox9.Name = StringTable.Strings2.GetString(10910)
Me.GroupBox9.Size = New System.Drawing.Size(377, 60)
Me.GroupBox9.TabIndex = 4
Me.GroupBox9.TabStop = False
Me.GroupBox9.Text = StringTable.Strings2.GetString(41348)
'
'Label15
'
Me.Label15.AutoSize = True
Me.Label15.Location = New System.Drawing.Point(278, 16)
Me.Label15.Name = StringTable.Strings2.GetString(14556)
Me.Label15.Size = New System.Drawing.Size(63, 15)
Me.Label15.TabIndex = 25
Me.Label15.Text = StringTable.Strings2.GetString(41396)
'
'cmbSternSpeedWaterValid
'
Me.cmbSternSpeedWaterValid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbSternSpeedWaterValid.FormattingEnabled = True
Me.cmbSternSpeedWaterValid.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)})
Me.cmbSternSpeedWaterValid.Location = New System.Drawing.Point(281, 32)
Me.cmbSternSpeedWaterValid.Name = StringTable.Strings2.GetString(41420)
Me.cmbSternSpeedWaterValid.Size = New System.Drawing.Size(53, 23)
Me.cmbSternSpeedWaterValid.TabIndex = 24
Me.ToolTip1.SetToolTip(Me.cmbSternSpeedWaterValid, StringTable.Strings2.GetString(41470))
'
'Label14
'
Me.Label14.AutoSize = True
Me.Label14.Location = New System.Drawing.Point(110, 17)
Me.Label14.Name = StringTable.Strings2.GetString(14512)
Me.Label14.Size = New System.Drawing.Size(63, 15)
Me.Label14.TabIndex = 23
Me.Label14.Text = StringTable.Strings2.GetString(41396)
'
'cmbSternSpeedGroundValid
'
Me.cmbSternSpeedGroundValid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbSternSpeedGroundValid.FormattingEnabled = True
Me.cmbSternSpeedGroundValid.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)})
Me.cmbSternSpeedGroundValid.Location = New System.Drawing.Point(113, 33)
Me.cmbSternSpeedGroundValid.Name = StringTable.Strings2.GetString(41510)
Me.cmbSternSpeedGroundValid.Size = New System.Drawing.Size(53, 23)
Me.cmbSternSpeedGroundValid.TabIndex = 22
Me.ToolTip1.SetToolTip(Me.cmbSternSpeedGroundValid, StringTable.Strings2.GetString(41470))
'
'Label8
'
Me.Label8.AutoSize = True
Me.Label8.Location = New System.Drawing.Point(184, 16)
Me.Label8.Name = StringTable.Strings2.GetString(11762)
Me.Label8.Size = New System.Drawing.Size(39, 15)
Me.Label8.TabIndex = 21
Me.Label8.Text = StringTable.Strings2.GetString(41562)
'
'Label9
'
Me.Label9.AutoSize = True
Me.Label9.Location = New System.Drawing.Point(21, 16)
Me.Label9.Name = StringTable.Strings2.GetString(14776)
Me.Label9.Size = New System.Drawing.Size(48, 15)
Me.Label9.TabIndex = 20
Me.Label9.Text = StringTable.Strings2.GetString(41576)
'
'udSternSpeedWater
'
Me.udSternSpeedWater.DecimalPlaces = 1
Me.udSternSpeedWater.Location = New System.Drawing.Point(187, 32)
Me.udSternSpeedWater.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udSternSpeedWater.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udSternSpeedWater.Name = StringTable.Strings2.GetString(41592)
Me.udSternSpeedWater.Size = New System.Drawing.Size(83, 21)
Me.udSternSpeedWater.TabIndex = 19
Me.udSternSpeedWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'udSternSpeedGround
'
Me.udSternSpeedGround.DecimalPlaces = 1
Me.udSternSpeedGround.Location = New System.Drawing.Point(24, 32)
Me.udSternSpeedGround.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udSternSpeedGround.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udSternSpeedGround.Name = StringTable.Strings2.GetString(41630)
Me.udSternSpeedGround.Size = New System.Drawing.Size(83, 21)
Me.udSternSpeedGround.TabIndex = 18
Me.udSternSpeedGround.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'GroupBox8
'
Me.GroupBox8.Controls.Add(Me.Label13)
Me.GroupBox8.Controls.Add(Me.cmbGroundSpeedValid)
Me.GroupBox8.Controls.Add(Me.Label4)
Me.GroupBox8.Controls.Add(Me.Label5)
Me.GroupBox8.Controls.Add(Me.udGroundSpeedTrans)
Me.GroupBox8.Controls.Add(Me.udGroundSpeedLong)
Me.GroupBox8.Location = New System.Drawing.Point(8, 129)
Me.GroupBox8.Name = StringTable.Strings2.GetString(24898)
Me.GroupBox8.Size = New System.Drawing.Size(377, 60)
Me.GroupBox8.TabIndex = 3
Me.GroupBox8.TabStop = False
Me.GroupBox8.Text = StringTable.Strings2.GetString(41670)
'
'Label13
'
Me.Label13.AutoSize = True
Me.Label13.Location = New System.Drawing.Point(274, 14)
Me.Label13.Name = StringTable.Strings2.GetString(11674)
Me.Label13.Size = New System.Drawing.Size(63, 15)
Me.Label13.TabIndex = 23
Me.Label13.Text = StringTable.Strings2.GetString(41396)
'
'cmbGroundSpeedValid
'
Me.cmbGroundSpeedValid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbGroundSpeedValid.FormattingEnabled = True
Me.cmbGroundSpeedValid.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)})
Me.cmbGroundSpeedValid.Location = New System.Drawing.Point(277, 30)
Me.cmbGroundSpeedValid.Name = StringTable.Strings2.GetString(41698)
Me.cmbGroundSpeedValid.Size = New System.Drawing.Size(57, 23)
Me.cmbGroundSpeedValid.TabIndex = 22
Me.ToolTip1.SetToolTip(Me.cmbGroundSpeedValid, StringTable.Strings2.GetString(41470))
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.Location = New System.Drawing.Point(184, 14)
Me.Label4.Name = StringTable.Strings2.GetString(11624)
Me.Label4.Size = New System.Drawing.Size(67, 15)
Me.Label4.TabIndex = 21
Me.Label4.Text = StringTable.Strings2.GetString(41740)
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.Location = New System.Drawing.Point(80, 14)
Me.Label5.Name = StringTable.Strings2.GetString(11584)
Me.Label5.Size = New System.Drawing.Size(75, 15)
Me.Label5.TabIndex = 20
Me.Label5.Text = StringTable.Strings2.GetString(41764)
'
'udGroundSpeedTrans
'
Me.udGroundSpeedTrans.DecimalPlaces = 1
Me.udGroundSpeedTrans.Location = New System.Drawing.Point(187, 30)
Me.udGroundSpeedTrans.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udGroundSpeedTrans.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udGroundSpeedTrans.Name = StringTable.Strings2.GetString(41792)
Me.udGroundSpeedTrans.Size = New System.Drawing.Size(83, 21)
Me.udGroundSpeedTrans.TabIndex = 19
Me.udGroundSpeedTrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'udGroundSpeedLong
'
Me.udGroundSpeedLong.DecimalPlaces = 1
Me.udGroundSpeedLong.Location = New System.Drawing.Point(83, 30)
Me.udGroundSpeedLong.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udGroundSpeedLong.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udGroundSpeedLong.Name = StringTable.Strings2.GetString(41832)
Me.udGroundSpeedLong.Size = New System.Drawing.Size(83, 21)
Me.udGroundSpeedLong.TabIndex = 18
Me.udGroundSpeedLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'GroupBox5
'
Me.GroupBox5.Controls.Add(Me.udTotal)
Me.GroupBox5.Controls.Add(Me.udTrip)
Me.GroupBox5.Controls.Add(Me.Label7)
Me.GroupBox5.Controls.Add(Me.Label6)
Me.GroupBox5.Controls.Add(Me.Button1)
Me.GroupBox5.Controls.Add(Me.btnResetTrip)
Me.GroupBox5.Location = New System.Drawing.Point(7, 255)
Me.GroupBox5.Name = StringTable.Strings2.GetString(26628)
Me.GroupBox5.Size = New System.Drawing.Size(378, 60)
Me.GroupBox5.TabIndex = 2
Me.GroupBox5.TabStop = False
Me.GroupBox5.Text = StringTable.Strings2.GetString(41870)
'
'udTotal
'
Me.udTotal.DecimalPlaces = 2
Me.udTotal.Location = New System.Drawing.Point(188, 31)
Me.udTotal.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
Me.udTotal.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
Me.udTotal.Name = StringTable.Strings2.GetString(41910)
Me.udTotal.Size = New System.Drawing.Size(100, 21)
Me.udTotal.TabIndex = 24
Me.udTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'udTrip
'
Me.udTrip.DecimalPlaces = 2
Me.udTrip.Location = New System.Drawing.Point(25, 31)
Me.udTrip.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
Me.udTrip.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
Me.udTrip.Name = StringTable.Strings2.GetString(41928)
Me.udTrip.Size = New System.Drawing.Size(98, 21)
Me.udTrip.TabIndex = 23
Me.udTrip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.Location = New System.Drawing.Point(185, 15)
Me.Label7.Name = StringTable.Strings2.GetString(11556)
Me.Label7.Size = New System.Drawing.Size(34, 15)
Me.Label7.TabIndex = 22
Me.Label7.Text = StringTable.Strings2.GetString(41944)
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.Location = New System.Drawing.Point(22, 15)
Me.Label6.Name = StringTable.Strings2.GetString(9116)
Me.Label6.Size = New System.Drawing.Size(28, 15)
Me.Label6.TabIndex = 21
Me.Label6.Text = StringTable.Strings2.GetString(41958)
'
'Button1
'
Me.Button1.Location = New System.Drawing.Point(294, 30)
Me.Button1.Name = StringTable.Strings2.GetString(41970)
Me.Button1.Size = New System.Drawing.Size(50, 23)
Me.Button1.TabIndex = 3
Me.Button1.Text = StringTable.Strings2.GetString(41988)
Me.Button1.UseVisualStyleBackColor = True
'
'btnResetTrip
'
Me.btnResetTrip.Location = New System.Drawing.Point(130, 30)
Me.btnResetTrip.Name = StringTable.Strings2.GetString(42002)
Me.btnResetTrip.Size = New System.Drawing.Size(50, 23)
Me.btnResetTrip.TabIndex = 2
Me.btnResetTrip.Text = StringTable.Strings2.GetString(41988)
Me.btnResetTrip.UseVisualStyleBackColor = True
'
'GroupBox4
'
Me.GroupBox4.Controls.Add(Me.Label10)
Me.GroupBox4.Controls.Add(Me.cmbWaterspeedValid)
Me.GroupBox4.Controls.Add(Me.Label3)
Me.GroupBox4.Controls.Add(Me.Label2)
Me.GroupBox4.Controls.Add(Me.udWaterSpeedTrans)
Me.GroupBox4.Controls.Add(Me.udWaterSpeedLong)
Me.GroupBox4.Location = New System.Drawing.Point(7, 67)
Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
Me.GroupBox4.Size = New System.Drawing.Size(378, 60)
Me.GroupBox4.TabIndex = 1
Me.GroupBox4.TabStop = False
Me.GroupBox4.Text = StringTable.Strings2.GetString(42030)
'
'Label10
'
Me.Label10.AutoSize = True
Me.Label10.Location = New System.Drawing.Point(275, 10)
Me.Label10.Name = StringTable.Strings2.GetString(11692)
Me.Label10.Size = New System.Drawing.Size(63, 15)
Me.Label10.TabIndex = 19
Me.Label10.Text = StringTable.Strings2.GetString(41396)
'
'cmbWaterspeedValid
'
Me.cmbWaterspeedValid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbWaterspeedValid.FormattingEnabled = True
Me.cmbWaterspeedValid.Items.AddRange(New Object() {StringTable.Strings2.GetString(124), StringTable.Strings2.GetString(11064)})
Me.cmbWaterspeedValid.Location = New System.Drawing.Point(278, 26)
Me.cmbWaterspeedValid.Name = StringTable.Strings2.GetString(42056)
Me.cmbWaterspeedValid.Size = New System.Drawing.Size(57, 23)
Me.cmbWaterspeedValid.TabIndex = 18
Me.ToolTip1.SetToolTip(Me.cmbWaterspeedValid, StringTable.Strings2.GetString(41470))
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Location = New System.Drawing.Point(185, 10)
Me.Label3.Name = StringTable.Strings2.GetString(8964)
Me.Label3.Size = New System.Drawing.Size(67, 15)
Me.Label3.TabIndex = 17
Me.Label3.Text = StringTable.Strings2.GetString(41740)
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Location = New System.Drawing.Point(81, 10)
Me.Label2.Name = StringTable.Strings2.GetString(1954)
Me.Label2.Size = New System.Drawing.Size(75, 15)
Me.Label2.TabIndex = 16
Me.Label2.Text = StringTable.Strings2.GetString(41764)
'
'udWaterSpeedTrans
'
Me.udWaterSpeedTrans.DecimalPlaces = 1
Me.udWaterSpeedTrans.Location = New System.Drawing.Point(188, 26)
Me.udWaterSpeedTrans.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udWaterSpeedTrans.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udWaterSpeedTrans.Name = StringTable.Strings2.GetString(42096)
Me.udWaterSpeedTrans.Size = New System.Drawing.Size(83, 21)
Me.udWaterSpeedTrans.TabIndex = 15
Me.udWaterSpeedTrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'udWaterSpeedLong
'
Me.udWaterSpeedLong.DecimalPlaces = 1
Me.udWaterSpeedLong.Location = New System.Drawing.Point(84, 26)
Me.udWaterSpeedLong.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udWaterSpeedLong.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udWaterSpeedLong.Name = StringTable.Strings2.GetString(42134)
Me.udWaterSpeedLong.Size = New System.Drawing.Size(83, 21)
Me.udWaterSpeedLong.TabIndex = 14
Me.udWaterSpeedLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'GroupBox3
'
Me.GroupBox3.Controls.Add(Me.Label1)
Me.GroupBox3.Controls.Add(Me.udOffset)
Me.GroupBox3.Location = New System.Drawing.Point(7, 15)
Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
Me.GroupBox3.Size = New System.Drawing.Size(378, 50)
Me.GroupBox3.TabIndex = 0
Me.GroupBox3.TabStop = False
Me.GroupBox3.Text = StringTable.Strings2.GetString(42170)
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Location = New System.Drawing.Point(81, 23)
Me.Label1.Name = StringTable.Strings2.GetString(1992)
Me.Label1.Size = New System.Drawing.Size(286, 15)
Me.Label1.TabIndex = 14
Me.Label1.Text = StringTable.Strings2.GetString(42210)
'
'udOffset
'
Me.udOffset.DecimalPlaces = 1
Me.udOffset.Location = New System.Drawing.Point(6, 19)
Me.udOffset.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
Me.udOffset.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
Me.udOffset.Name = StringTable.Strings2.GetString(39918)
Me.udOffset.Size = New System.Drawing.Size(68, 21)
Me.udOffset.TabIndex = 13
Me.udOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
'BaseVelocity
'
Me.AutoScroll = True
Me.ContextMenuStrip = Me.ContextMenuStrip1
Me.Controls.Add(Me.GroupBox2)
Me.Controls.Add(Me.tbDesc)
Me.Controls.Add(Me.Label12)
Me.Controls.Add(Me.Label11)
Me.Controls.Add(Me.btnStop)
Me.Controls.Add(Me.tbInterval)
Me.Controls.Add(Me.lblPortParameters)
Me.Controls.Add(Me.Label100)
Me.Controls.Add(Me.cmbSelectedPort)
Me.Controls.Add(Me.btnStart)
Me.Controls.Add(Me.GroupBox1)
Rules.AllowDockBottom = False
Rules.AllowDockLeft = False
Rules.AllowDockRight = False
Rules.AllowDockTop = False
Rules.AllowFloat = True
Rules.AllowTab = True
Me.DockingRules = Rules
Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Name = StringTable.Strings2.GetString(42308)
Me.Size = New System.Drawing.Size(610, 400)
Me.Tag = StringTable.Strings2.GetString(20578)
Me.GroupBox2.ResumeLayout(False)
Me.GroupBox2.PerformLayout()
Me.grpLinkToHeading.ResumeLayout(False)
Me.grpLinkToHeading.PerformLayout()
Me.GroupBox7.ResumeLayout(False)
Me.GroupBox7.PerformLayout()
Me.GroupBox6.ResumeLayout(False)
Me.GroupBox6.PerformLayout()
CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupBox1.ResumeLayout(False)
Me.GroupBox9.ResumeLayout(False)
Me.GroupBox9.PerformLayout()
CType(Me.udSternSpeedWater, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.udSternSpeedGround, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupBox8.ResumeLayout(False)
Me.GroupBox8.PerformLayout()
CType(Me.udGroundSpeedTrans, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.udGroundSpeedLong, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupBox5.ResumeLayout(False)
Me.GroupBox5.PerformLayout()
CType(Me.udTotal, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.udTrip, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupBox4.ResumeLayout(False)
Me.GroupBox4.PerformLayout()
CType(Me.udWaterSpeedTrans, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.udWaterSpeedLong, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupBox3.ResumeLayout(False)
Me.GroupBox3.PerformLayout()
CType(Me.udOffset, System.ComponentModel.ISupportInitialize).EndInit()
Me.ContextMenuStrip1.ResumeLayout(False)
Me.ResumeLayout(False)
Me.PerformLayout()

    End Sub
End Class
