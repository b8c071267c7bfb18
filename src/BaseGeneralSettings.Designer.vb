Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.udNoOfDecimals = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.chkCheckSentenceLength = New System.Windows.Forms.CheckBox()
        Me.chkC = New System.Windows.Forms.CheckBox()
        Me.chkN = New System.Windows.Forms.CheckBox()
        Me.chkS = New System.Windows.Forms.CheckBox()
        Me.chkG = New System.Windows.Forms.CheckBox()
        Me.chkSendTagBlock = New System.Windows.Forms.CheckBox()
        Me.chkIncludeBam = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.tcGeneralSettings = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.chkAutoStart = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chkAltitudeSim = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chkNewVersion = New System.Windows.Forms.CheckBox()
        Me.grpLogFilePath = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkLogPort = New System.Windows.Forms.CheckBox()
        Me.chkLogObjectId = New System.Windows.Forms.CheckBox()
        Me.chkLogDateTime = New System.Windows.Forms.CheckBox()
        Me.tbLogFilePath = New System.Windows.Forms.TextBox()
        Me.btnBrowseLogFilePath = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.udInitRange = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbInitLonPos = New System.Windows.Forms.MaskedTextBox()
        Me.tbInitLatPos = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.udCCMaxRudder = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.udCCMaxVelocity = New System.Windows.Forms.NumericUpDown()
        Me.udCCMaxAltitude = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.grpSave = New System.Windows.Forms.GroupBox()
        Me.rbSaveAlways = New System.Windows.Forms.RadioButton()
        Me.rbSaveNever = New System.Windows.Forms.RadioButton()
        Me.rbSaveAsk = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.grpTagBlockParameters = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.tbAltOffset = New System.Windows.Forms.NumericUpDown()
        Me.tblonOffset = New System.Windows.Forms.NumericUpDown()
        Me.tbLatOffset = New System.Windows.Forms.NumericUpDown()
        Me.cmbEW = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbNS = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbRefDatumCode = New System.Windows.Forms.ComboBox()
        Me.tbSubdivision = New System.Windows.Forms.TextBox()
        Me.cmbLocalDatumCode = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.tbDiffStation = New System.Windows.Forms.NumericUpDown()
        Me.tbDiffAge = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbKilometers = New System.Windows.Forms.RadioButton()
        Me.rbNauticalMiles = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbUtcOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbMagVar = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbMagVarWest = New System.Windows.Forms.RadioButton()
        Me.rbMagVarEast = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbVersion230 = New System.Windows.Forms.RadioButton()
        Me.rbVersion220 = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.rbChannelAlternate = New System.Windows.Forms.RadioButton()
        Me.rbChannelB = New System.Windows.Forms.RadioButton()
        Me.rbChannelA = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.udNoOfDecimals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcGeneralSettings.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.grpLogFilePath.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.udInitRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.udCCMaxRudder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCCMaxVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCCMaxAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSave.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.grpTagBlockParameters.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.tbAltOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblonOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbLatOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.tbDiffStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDiffAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tbUtcOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbMagVar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.CheckFileExists = False
        Me.OpenFileDialog2.CheckPathExists = False
        Me.OpenFileDialog2.DefaultExt = StringTable.Strings2.GetString(21378)
        Me.OpenFileDialog2.FileName = StringTable.Strings2.GetString(21388)
        Me.OpenFileDialog2.Filter = StringTable.Strings2.GetString(21426)
        Me.OpenFileDialog2.Title = StringTable.Strings2.GetString(21508)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(487, 469)
        Me.Button1.Name = StringTable.Strings2.GetString(21538)
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = StringTable.Strings2.GetString(21572)
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(406, 469)
        Me.Button2.Name = StringTable.Strings2.GetString(21604)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = StringTable.Strings2.GetString(21626)
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Error
        '
        'udNoOfDecimals
        '
        Me.udNoOfDecimals.Location = New System.Drawing.Point(179, 45)
        Me.udNoOfDecimals.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.udNoOfDecimals.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.udNoOfDecimals.Name = StringTable.Strings2.GetString(21642)
        Me.udNoOfDecimals.Size = New System.Drawing.Size(39, 21)
        Me.udNoOfDecimals.TabIndex = 0
        Me.udNoOfDecimals.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.udNoOfDecimals, StringTable.Strings2.GetString(21674))
        Me.udNoOfDecimals.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(9, 41)
        Me.RadioButton1.Name = StringTable.Strings2.GetString(21792)
        Me.RadioButton1.Size = New System.Drawing.Size(191, 19)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = StringTable.Strings2.GetString(21820)
        Me.ToolTip1.SetToolTip(Me.RadioButton1, StringTable.Strings2.GetString(21878))
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(9, 18)
        Me.RadioButton2.Name = StringTable.Strings2.GetString(21954)
        Me.RadioButton2.Size = New System.Drawing.Size(159, 19)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = StringTable.Strings2.GetString(21976)
        Me.ToolTip1.SetToolTip(Me.RadioButton2, StringTable.Strings2.GetString(22026))
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(11, 19)
        Me.CheckBox1.Name = StringTable.Strings2.GetString(22114)
        Me.CheckBox1.Size = New System.Drawing.Size(207, 19)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = StringTable.Strings2.GetString(22150)
        Me.ToolTip1.SetToolTip(Me.CheckBox1, StringTable.Strings2.GetString(22216))
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(11, 19)
        Me.CheckBox2.Name = StringTable.Strings2.GetString(22384)
        Me.CheckBox2.Size = New System.Drawing.Size(218, 19)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = StringTable.Strings2.GetString(22414)
        Me.ToolTip1.SetToolTip(Me.CheckBox2, StringTable.Strings2.GetString(22486))
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'chkCheckSentenceLength
        '
        Me.chkCheckSentenceLength.AutoSize = True
        Me.chkCheckSentenceLength.Location = New System.Drawing.Point(9, 9)
        Me.chkCheckSentenceLength.Name = StringTable.Strings2.GetString(22564)
        Me.chkCheckSentenceLength.Size = New System.Drawing.Size(180, 19)
        Me.chkCheckSentenceLength.TabIndex = 0
        Me.chkCheckSentenceLength.Text = StringTable.Strings2.GetString(22612)
        Me.ToolTip1.SetToolTip(Me.chkCheckSentenceLength, StringTable.Strings2.GetString(22668))
        Me.chkCheckSentenceLength.UseVisualStyleBackColor = True
        '
        'chkC
        '
        Me.chkC.AutoSize = True
        Me.chkC.Location = New System.Drawing.Point(19, 20)
        Me.chkC.Name = StringTable.Strings2.GetString(22780)
        Me.chkC.Size = New System.Drawing.Size(103, 19)
        Me.chkC.TabIndex = 1
        Me.chkC.Text = StringTable.Strings2.GetString(22794)
        Me.ToolTip1.SetToolTip(Me.chkC, StringTable.Strings2.GetString(22826))
        Me.chkC.UseVisualStyleBackColor = True
        '
        'chkN
        '
        Me.chkN.AutoSize = True
        Me.chkN.Location = New System.Drawing.Point(19, 43)
        Me.chkN.Name = StringTable.Strings2.GetString(22866)
        Me.chkN.Size = New System.Drawing.Size(107, 19)
        Me.chkN.TabIndex = 2
        Me.chkN.Text = StringTable.Strings2.GetString(22880)
        Me.ToolTip1.SetToolTip(Me.chkN, StringTable.Strings2.GetString(22826))
        Me.chkN.UseVisualStyleBackColor = True
        '
        'chkS
        '
        Me.chkS.AutoSize = True
        Me.chkS.Location = New System.Drawing.Point(210, 20)
        Me.chkS.Name = StringTable.Strings2.GetString(22914)
        Me.chkS.Size = New System.Drawing.Size(99, 19)
        Me.chkS.TabIndex = 3
        Me.chkS.Text = StringTable.Strings2.GetString(22928)
        Me.ToolTip1.SetToolTip(Me.chkS, StringTable.Strings2.GetString(22960))
        Me.chkS.UseVisualStyleBackColor = True
        '
        'chkG
        '
        Me.chkG.AutoSize = True
        Me.chkG.Location = New System.Drawing.Point(210, 45)
        Me.chkG.Name = StringTable.Strings2.GetString(23094)
        Me.chkG.Size = New System.Drawing.Size(99, 19)
        Me.chkG.TabIndex = 4
        Me.chkG.Text = StringTable.Strings2.GetString(23108)
        Me.ToolTip1.SetToolTip(Me.chkG, StringTable.Strings2.GetString(22826))
        Me.chkG.UseVisualStyleBackColor = True
        Me.chkG.Visible = False
        '
        'chkSendTagBlock
        '
        Me.chkSendTagBlock.AutoSize = True
        Me.chkSendTagBlock.Location = New System.Drawing.Point(14, 316)
        Me.chkSendTagBlock.Name = StringTable.Strings2.GetString(23138)
        Me.chkSendTagBlock.Size = New System.Drawing.Size(112, 19)
        Me.chkSendTagBlock.TabIndex = 27
        Me.chkSendTagBlock.Text = StringTable.Strings2.GetString(23172)
        Me.ToolTip1.SetToolTip(Me.chkSendTagBlock, StringTable.Strings2.GetString(23204))
        Me.chkSendTagBlock.UseVisualStyleBackColor = True
        '
        'chkIncludeBam
        '
        Me.chkIncludeBam.AutoSize = True
        Me.chkIncludeBam.Location = New System.Drawing.Point(9, 20)
        Me.chkIncludeBam.Name = StringTable.Strings2.GetString(23352)
        Me.chkIncludeBam.Size = New System.Drawing.Size(288, 19)
        Me.chkIncludeBam.TabIndex = 0
        Me.chkIncludeBam.Text = StringTable.Strings2.GetString(23382)
        Me.ToolTip1.SetToolTip(Me.chkIncludeBam, StringTable.Strings2.GetString(23476))
        Me.chkIncludeBam.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(14, 290)
        Me.CheckBox3.Name = StringTable.Strings2.GetString(23526)
        Me.CheckBox3.Size = New System.Drawing.Size(444, 19)
        Me.CheckBox3.TabIndex = 24
        Me.CheckBox3.Text = StringTable.Strings2.GetString(23566)
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'tcGeneralSettings
        '
        Me.tcGeneralSettings.Controls.Add(Me.TabPage1)
        Me.tcGeneralSettings.Controls.Add(Me.TabPage3)
        Me.tcGeneralSettings.Controls.Add(Me.TabPage2)
        Me.tcGeneralSettings.HotTrack = True
        Me.tcGeneralSettings.Location = New System.Drawing.Point(19, 13)
        Me.tcGeneralSettings.Name = StringTable.Strings2.GetString(23716)
        Me.tcGeneralSettings.SelectedIndex = 0
        Me.tcGeneralSettings.Size = New System.Drawing.Size(586, 443)
        Me.tcGeneralSettings.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox18)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.grpLogFilePath)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.grpSave)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = StringTable.Strings2.GetString(16100)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(578, 415)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = StringTable.Strings2.GetString(23754)
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.chkIncludeBam)
        Me.GroupBox18.Location = New System.Drawing.Point(20, 271)
        Me.GroupBox18.Name = StringTable.Strings2.GetString(23790)
        Me.GroupBox18.Size = New System.Drawing.Size(538, 48)
        Me.GroupBox18.TabIndex = 24
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = StringTable.Strings2.GetString(23814)
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.chkAutoStart)
        Me.GroupBox13.Location = New System.Drawing.Point(20, 217)
        Me.GroupBox13.Name = StringTable.Strings2.GetString(23860)
        Me.GroupBox13.Size = New System.Drawing.Size(254, 48)
        Me.GroupBox13.TabIndex = 23
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = StringTable.Strings2.GetString(23884)
        '
        'chkAutoStart
        '
        Me.chkAutoStart.AutoSize = True
        Me.chkAutoStart.Location = New System.Drawing.Point(11, 19)
        Me.chkAutoStart.Name = StringTable.Strings2.GetString(23932)
        Me.chkAutoStart.Size = New System.Drawing.Size(237, 19)
        Me.chkAutoStart.TabIndex = 11
        Me.chkAutoStart.Text = StringTable.Strings2.GetString(23960)
        Me.chkAutoStart.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.chkAltitudeSim)
        Me.GroupBox12.Location = New System.Drawing.Point(280, 217)
        Me.GroupBox12.Name = StringTable.Strings2.GetString(24048)
        Me.GroupBox12.Size = New System.Drawing.Size(278, 48)
        Me.GroupBox12.TabIndex = 22
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = StringTable.Strings2.GetString(24072)
        '
        'chkAltitudeSim
        '
        Me.chkAltitudeSim.AutoSize = True
        Me.chkAltitudeSim.Location = New System.Drawing.Point(11, 19)
        Me.chkAltitudeSim.Name = StringTable.Strings2.GetString(24122)
        Me.chkAltitudeSim.Size = New System.Drawing.Size(270, 19)
        Me.chkAltitudeSim.TabIndex = 11
        Me.chkAltitudeSim.Text = StringTable.Strings2.GetString(24154)
        Me.chkAltitudeSim.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.chkNewVersion)
        Me.GroupBox10.Location = New System.Drawing.Point(20, 325)
        Me.GroupBox10.Name = StringTable.Strings2.GetString(11420)
        Me.GroupBox10.Size = New System.Drawing.Size(538, 48)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = StringTable.Strings2.GetString(24248)
        '
        'chkNewVersion
        '
        Me.chkNewVersion.AutoSize = True
        Me.chkNewVersion.Location = New System.Drawing.Point(9, 20)
        Me.chkNewVersion.Name = StringTable.Strings2.GetString(24286)
        Me.chkNewVersion.Size = New System.Drawing.Size(399, 19)
        Me.chkNewVersion.TabIndex = 0
        Me.chkNewVersion.Text = StringTable.Strings2.GetString(24316)
        Me.chkNewVersion.UseVisualStyleBackColor = True
        '
        'grpLogFilePath
        '
        Me.grpLogFilePath.Controls.Add(Me.Label11)
        Me.grpLogFilePath.Controls.Add(Me.chkLogPort)
        Me.grpLogFilePath.Controls.Add(Me.chkLogObjectId)
        Me.grpLogFilePath.Controls.Add(Me.chkLogDateTime)
        Me.grpLogFilePath.Controls.Add(Me.tbLogFilePath)
        Me.grpLogFilePath.Controls.Add(Me.btnBrowseLogFilePath)
        Me.grpLogFilePath.Location = New System.Drawing.Point(158, 14)
        Me.grpLogFilePath.Name = StringTable.Strings2.GetString(24462)
        Me.grpLogFilePath.Size = New System.Drawing.Size(400, 85)
        Me.grpLogFilePath.TabIndex = 20
        Me.grpLogFilePath.TabStop = False
        Me.grpLogFilePath.Text = StringTable.Strings2.GetString(24494)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 19)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(76, 15)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = StringTable.Strings2.GetString(24528)
        '
        'chkLogPort
        '
        Me.chkLogPort.AutoSize = True
        Me.chkLogPort.Checked = True
        Me.chkLogPort.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogPort.Location = New System.Drawing.Point(259, 60)
        Me.chkLogPort.Name = StringTable.Strings2.GetString(24556)
        Me.chkLogPort.Size = New System.Drawing.Size(135, 19)
        Me.chkLogPort.TabIndex = 4
        Me.chkLogPort.Text = StringTable.Strings2.GetString(24580)
        Me.chkLogPort.UseVisualStyleBackColor = True
        '
        'chkLogObjectId
        '
        Me.chkLogObjectId.AutoSize = True
        Me.chkLogObjectId.Checked = True
        Me.chkLogObjectId.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogObjectId.Location = New System.Drawing.Point(137, 60)
        Me.chkLogObjectId.Name = StringTable.Strings2.GetString(24618)
        Me.chkLogObjectId.Size = New System.Drawing.Size(117, 19)
        Me.chkLogObjectId.TabIndex = 3
        Me.chkLogObjectId.Text = StringTable.Strings2.GetString(24650)
        Me.chkLogObjectId.UseVisualStyleBackColor = True
        '
        'chkLogDateTime
        '
        Me.chkLogDateTime.AutoSize = True
        Me.chkLogDateTime.Checked = True
        Me.chkLogDateTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogDateTime.Location = New System.Drawing.Point(9, 60)
        Me.chkLogDateTime.Name = StringTable.Strings2.GetString(24686)
        Me.chkLogDateTime.Size = New System.Drawing.Size(122, 19)
        Me.chkLogDateTime.TabIndex = 2
        Me.chkLogDateTime.Text = StringTable.Strings2.GetString(24718)
        Me.chkLogDateTime.UseVisualStyleBackColor = True
        '
        'tbLogFilePath
        '
        Me.tbLogFilePath.Location = New System.Drawing.Point(9, 35)
        Me.tbLogFilePath.Name = StringTable.Strings2.GetString(24754)
        Me.tbLogFilePath.Size = New System.Drawing.Size(310, 21)
        Me.tbLogFilePath.TabIndex = 1
        Me.tbLogFilePath.Text = StringTable.Strings2.GetString(24784)
        '
        'btnBrowseLogFilePath
        '
        Me.btnBrowseLogFilePath.Location = New System.Drawing.Point(325, 33)
        Me.btnBrowseLogFilePath.Name = StringTable.Strings2.GetString(24838)
        Me.btnBrowseLogFilePath.Size = New System.Drawing.Size(69, 23)
        Me.btnBrowseLogFilePath.TabIndex = 0
        Me.btnBrowseLogFilePath.Text = StringTable.Strings2.GetString(24882)
        Me.btnBrowseLogFilePath.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.udInitRange)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.tbInitLonPos)
        Me.GroupBox8.Controls.Add(Me.tbInitLatPos)
        Me.GroupBox8.Location = New System.Drawing.Point(20, 111)
        Me.GroupBox8.Name = StringTable.Strings2.GetString(24898)
        Me.GroupBox8.Size = New System.Drawing.Size(254, 100)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = StringTable.Strings2.GetString(24920)
        '
        'udInitRange
        '
        Me.udInitRange.Location = New System.Drawing.Point(51, 25)
        Me.udInitRange.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.udInitRange.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udInitRange.Name = StringTable.Strings2.GetString(25002)
        Me.udInitRange.Size = New System.Drawing.Size(55, 21)
        Me.udInitRange.TabIndex = 9
        Me.udInitRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udInitRange.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 27)
        Me.Label18.Name = StringTable.Strings2.GetString(14334)
        Me.Label18.Size = New System.Drawing.Size(44, 15)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = StringTable.Strings2.GetString(25028)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(112, 27)
        Me.Label17.Name = StringTable.Strings2.GetString(14660)
        Me.Label17.Size = New System.Drawing.Size(104, 15)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = StringTable.Strings2.GetString(25042)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(140, 52)
        Me.Label15.Name = StringTable.Strings2.GetString(14556)
        Me.Label15.Size = New System.Drawing.Size(62, 15)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = StringTable.Strings2.GetString(1970)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 51)
        Me.Label16.Name = StringTable.Strings2.GetString(14606)
        Me.Label16.Size = New System.Drawing.Size(51, 15)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = StringTable.Strings2.GetString(2008)
        '
        'tbInitLonPos
        '
        Me.tbInitLonPos.Culture = New System.Globalization.CultureInfo("")
        Me.tbInitLonPos.HideSelection = False
        Me.tbInitLonPos.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.tbInitLonPos.Location = New System.Drawing.Point(138, 67)
        Me.tbInitLonPos.Name = StringTable.Strings2.GetString(25080)
        Me.tbInitLonPos.Size = New System.Drawing.Size(100, 21)
        Me.tbInitLonPos.TabIndex = 3
        Me.tbInitLonPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbInitLatPos
        '
        Me.tbInitLatPos.Culture = New System.Globalization.CultureInfo("")
        Me.tbInitLatPos.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.tbInitLatPos.Location = New System.Drawing.Point(6, 66)
        Me.tbInitLatPos.Name = StringTable.Strings2.GetString(25108)
        Me.tbInitLatPos.Size = New System.Drawing.Size(100, 21)
        Me.tbInitLatPos.TabIndex = 2
        Me.tbInitLatPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.udCCMaxRudder)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.udCCMaxVelocity)
        Me.GroupBox7.Controls.Add(Me.udCCMaxAltitude)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Location = New System.Drawing.Point(280, 111)
        Me.GroupBox7.Name = StringTable.Strings2.GetString(25136)
        Me.GroupBox7.Size = New System.Drawing.Size(278, 100)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = StringTable.Strings2.GetString(25158)
        '
        'udCCMaxRudder
        '
        Me.udCCMaxRudder.Location = New System.Drawing.Point(144, 66)
        Me.udCCMaxRudder.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udCCMaxRudder.Name = StringTable.Strings2.GetString(25236)
        Me.udCCMaxRudder.Size = New System.Drawing.Size(63, 21)
        Me.udCCMaxRudder.TabIndex = 9
        Me.udCCMaxRudder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udCCMaxRudder.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(214, 68)
        Me.Label14.Name = StringTable.Strings2.GetString(14512)
        Me.Label14.Size = New System.Drawing.Size(48, 15)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = StringTable.Strings2.GetString(20308)
        '
        'udCCMaxVelocity
        '
        Me.udCCMaxVelocity.Location = New System.Drawing.Point(11, 67)
        Me.udCCMaxVelocity.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.udCCMaxVelocity.Minimum = New Decimal(New Integer() {1023, 0, 0, -2147483648})
        Me.udCCMaxVelocity.Name = StringTable.Strings2.GetString(25266)
        Me.udCCMaxVelocity.Size = New System.Drawing.Size(64, 21)
        Me.udCCMaxVelocity.TabIndex = 7
        Me.udCCMaxVelocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udCCMaxVelocity.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'udCCMaxAltitude
        '
        Me.udCCMaxAltitude.Location = New System.Drawing.Point(11, 27)
        Me.udCCMaxAltitude.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.udCCMaxAltitude.Name = StringTable.Strings2.GetString(25300)
        Me.udCCMaxAltitude.Size = New System.Drawing.Size(64, 21)
        Me.udCCMaxAltitude.TabIndex = 6
        Me.udCCMaxAltitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udCCMaxAltitude.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(81, 69)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(48, 15)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = StringTable.Strings2.GetString(20578)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(81, 29)
        Me.Label13.Name = StringTable.Strings2.GetString(11674)
        Me.Label13.Size = New System.Drawing.Size(47, 15)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = StringTable.Strings2.GetString(20662)
        '
        'grpSave
        '
        Me.grpSave.Controls.Add(Me.rbSaveAlways)
        Me.grpSave.Controls.Add(Me.rbSaveNever)
        Me.grpSave.Controls.Add(Me.rbSaveAsk)
        Me.grpSave.Location = New System.Drawing.Point(20, 14)
        Me.grpSave.Name = StringTable.Strings2.GetString(25334)
        Me.grpSave.Size = New System.Drawing.Size(132, 87)
        Me.grpSave.TabIndex = 19
        Me.grpSave.TabStop = False
        Me.grpSave.Text = StringTable.Strings2.GetString(25352)
        '
        'rbSaveAlways
        '
        Me.rbSaveAlways.AutoSize = True
        Me.rbSaveAlways.Location = New System.Drawing.Point(9, 16)
        Me.rbSaveAlways.Name = StringTable.Strings2.GetString(25394)
        Me.rbSaveAlways.Size = New System.Drawing.Size(92, 19)
        Me.rbSaveAlways.TabIndex = 2
        Me.rbSaveAlways.TabStop = True
        Me.rbSaveAlways.Text = StringTable.Strings2.GetString(25422)
        Me.rbSaveAlways.UseVisualStyleBackColor = True
        '
        'rbSaveNever
        '
        Me.rbSaveNever.AutoSize = True
        Me.rbSaveNever.Location = New System.Drawing.Point(9, 38)
        Me.rbSaveNever.Name = StringTable.Strings2.GetString(25448)
        Me.rbSaveNever.Size = New System.Drawing.Size(85, 19)
        Me.rbSaveNever.TabIndex = 1
        Me.rbSaveNever.TabStop = True
        Me.rbSaveNever.Text = StringTable.Strings2.GetString(25474)
        Me.rbSaveNever.UseVisualStyleBackColor = True
        '
        'rbSaveAsk
        '
        Me.rbSaveAsk.AutoSize = True
        Me.rbSaveAsk.Checked = True
        Me.rbSaveAsk.Location = New System.Drawing.Point(9, 60)
        Me.rbSaveAsk.Name = StringTable.Strings2.GetString(25498)
        Me.rbSaveAsk.Size = New System.Drawing.Size(44, 19)
        Me.rbSaveAsk.TabIndex = 0
        Me.rbSaveAsk.TabStop = True
        Me.rbSaveAsk.Text = StringTable.Strings2.GetString(25520)
        Me.rbSaveAsk.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.chkSendTagBlock)
        Me.TabPage3.Controls.Add(Me.grpTagBlockParameters)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = StringTable.Strings2.GetString(25530)
        Me.TabPage3.Size = New System.Drawing.Size(578, 417)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = StringTable.Strings2.GetString(25550)
        '
        'grpTagBlockParameters
        '
        Me.grpTagBlockParameters.Controls.Add(Me.chkG)
        Me.grpTagBlockParameters.Controls.Add(Me.chkS)
        Me.grpTagBlockParameters.Controls.Add(Me.chkN)
        Me.grpTagBlockParameters.Controls.Add(Me.chkC)
        Me.grpTagBlockParameters.Enabled = False
        Me.grpTagBlockParameters.Location = New System.Drawing.Point(12, 341)
        Me.grpTagBlockParameters.Name = StringTable.Strings2.GetString(25580)
        Me.grpTagBlockParameters.Size = New System.Drawing.Size(378, 68)
        Me.grpTagBlockParameters.TabIndex = 26
        Me.grpTagBlockParameters.TabStop = False
        Me.grpTagBlockParameters.Text = StringTable.Strings2.GetString(25626)
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.chkCheckSentenceLength)
        Me.GroupBox17.Location = New System.Drawing.Point(356, 252)
        Me.GroupBox17.Name = StringTable.Strings2.GetString(25748)
        Me.GroupBox17.Size = New System.Drawing.Size(209, 30)
        Me.GroupBox17.TabIndex = 23
        Me.GroupBox17.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton1)
        Me.GroupBox11.Controls.Add(Me.RadioButton2)
        Me.GroupBox11.Location = New System.Drawing.Point(356, 182)
        Me.GroupBox11.Name = StringTable.Strings2.GetString(11494)
        Me.GroupBox11.Size = New System.Drawing.Size(209, 68)
        Me.GroupBox11.TabIndex = 22
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = StringTable.Strings2.GetString(25772)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.udNoOfDecimals)
        Me.GroupBox9.Location = New System.Drawing.Point(329, 88)
        Me.GroupBox9.Name = StringTable.Strings2.GetString(10910)
        Me.GroupBox9.Size = New System.Drawing.Size(236, 88)
        Me.GroupBox9.TabIndex = 21
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = StringTable.Strings2.GetString(25834)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 65)
        Me.Label22.Name = StringTable.Strings2.GetString(1750)
        Me.Label22.Size = New System.Drawing.Size(63, 15)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = StringTable.Strings2.GetString(25880)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(13, 51)
        Me.Label21.Name = StringTable.Strings2.GetString(25902)
        Me.Label21.Size = New System.Drawing.Size(135, 15)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = StringTable.Strings2.GetString(25920)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 34)
        Me.Label20.Name = StringTable.Strings2.GetString(25958)
        Me.Label20.Size = New System.Drawing.Size(161, 15)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = StringTable.Strings2.GetString(25976)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 19)
        Me.Label19.Name = StringTable.Strings2.GetString(15516)
        Me.Label19.Size = New System.Drawing.Size(222, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = StringTable.Strings2.GetString(26034)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.tbAltOffset)
        Me.GroupBox6.Controls.Add(Me.tblonOffset)
        Me.GroupBox6.Controls.Add(Me.tbLatOffset)
        Me.GroupBox6.Controls.Add(Me.cmbEW)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.cmbNS)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.cmbRefDatumCode)
        Me.GroupBox6.Controls.Add(Me.tbSubdivision)
        Me.GroupBox6.Controls.Add(Me.cmbLocalDatumCode)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 182)
        Me.GroupBox6.Name = StringTable.Strings2.GetString(10162)
        Me.GroupBox6.Size = New System.Drawing.Size(341, 100)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.Strings2.GetString(26116)
        '
        'tbAltOffset
        '
        Me.tbAltOffset.Location = New System.Drawing.Point(240, 74)
        Me.tbAltOffset.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.tbAltOffset.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.tbAltOffset.Name = StringTable.Strings2.GetString(26174)
        Me.tbAltOffset.Size = New System.Drawing.Size(50, 21)
        Me.tbAltOffset.TabIndex = 16
        Me.tbAltOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tblonOffset
        '
        Me.tblonOffset.Location = New System.Drawing.Point(240, 45)
        Me.tblonOffset.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.tblonOffset.Name = StringTable.Strings2.GetString(26200)
        Me.tblonOffset.Size = New System.Drawing.Size(50, 21)
        Me.tblonOffset.TabIndex = 15
        Me.tblonOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbLatOffset
        '
        Me.tbLatOffset.Location = New System.Drawing.Point(240, 20)
        Me.tbLatOffset.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.tbLatOffset.Name = StringTable.Strings2.GetString(26226)
        Me.tbLatOffset.Size = New System.Drawing.Size(50, 21)
        Me.tbLatOffset.TabIndex = 14
        Me.tbLatOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbEW
        '
        Me.cmbEW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEW.FormattingEnabled = True
        Me.cmbEW.Items.AddRange(New Object() {StringTable.Strings2.GetString(26252), StringTable.Strings2.GetString(26258)})
        Me.cmbEW.Location = New System.Drawing.Point(296, 45)
        Me.cmbEW.Name = StringTable.Strings2.GetString(26264)
        Me.cmbEW.Size = New System.Drawing.Size(37, 23)
        Me.cmbEW.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(176, 77)
        Me.Label10.Name = StringTable.Strings2.GetString(11692)
        Me.Label10.Size = New System.Drawing.Size(57, 15)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = StringTable.Strings2.GetString(26278)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(176, 49)
        Me.Label9.Name = StringTable.Strings2.GetString(14776)
        Me.Label9.Size = New System.Drawing.Size(65, 15)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = StringTable.Strings2.GetString(26304)
        '
        'cmbNS
        '
        Me.cmbNS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNS.FormattingEnabled = True
        Me.cmbNS.Items.AddRange(New Object() {StringTable.Strings2.GetString(21260), StringTable.Strings2.GetString(11070)})
        Me.cmbNS.Location = New System.Drawing.Point(296, 20)
        Me.cmbNS.Name = StringTable.Strings2.GetString(26330)
        Me.cmbNS.Size = New System.Drawing.Size(37, 23)
        Me.cmbNS.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(176, 24)
        Me.Label8.Name = StringTable.Strings2.GetString(11762)
        Me.Label8.Size = New System.Drawing.Size(61, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = StringTable.Strings2.GetString(26344)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 76)
        Me.Label7.Name = StringTable.Strings2.GetString(11556)
        Me.Label7.Size = New System.Drawing.Size(101, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = StringTable.Strings2.GetString(26370)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 49)
        Me.Label6.Name = StringTable.Strings2.GetString(9116)
        Me.Label6.Size = New System.Drawing.Size(102, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = StringTable.Strings2.GetString(26404)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = StringTable.Strings2.GetString(11584)
        Me.Label5.Size = New System.Drawing.Size(109, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = StringTable.Strings2.GetString(26440)
        '
        'cmbRefDatumCode
        '
        Me.cmbRefDatumCode.FormattingEnabled = True
        Me.cmbRefDatumCode.Items.AddRange(New Object() {StringTable.Strings2.GetString(26476), StringTable.Strings2.GetString(26486), StringTable.Strings2.GetString(26496), StringTable.Strings2.GetString(26506)})
        Me.cmbRefDatumCode.Location = New System.Drawing.Point(117, 73)
        Me.cmbRefDatumCode.Name = StringTable.Strings2.GetString(26516)
        Me.cmbRefDatumCode.Size = New System.Drawing.Size(56, 23)
        Me.cmbRefDatumCode.TabIndex = 2
        '
        'tbSubdivision
        '
        Me.tbSubdivision.Location = New System.Drawing.Point(117, 46)
        Me.tbSubdivision.MaxLength = 1
        Me.tbSubdivision.Name = StringTable.Strings2.GetString(26550)
        Me.tbSubdivision.Size = New System.Drawing.Size(56, 21)
        Me.tbSubdivision.TabIndex = 1
        '
        'cmbLocalDatumCode
        '
        Me.cmbLocalDatumCode.FormattingEnabled = True
        Me.cmbLocalDatumCode.Items.AddRange(New Object() {StringTable.Strings2.GetString(26476), StringTable.Strings2.GetString(26486), StringTable.Strings2.GetString(26496), StringTable.Strings2.GetString(26506), StringTable.Strings2.GetString(26580)})
        Me.cmbLocalDatumCode.Location = New System.Drawing.Point(117, 19)
        Me.cmbLocalDatumCode.Name = StringTable.Strings2.GetString(26590)
        Me.cmbLocalDatumCode.Size = New System.Drawing.Size(56, 23)
        Me.cmbLocalDatumCode.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.tbDiffStation)
        Me.GroupBox5.Controls.Add(Me.tbDiffAge)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 87)
        Me.GroupBox5.Name = StringTable.Strings2.GetString(26628)
        Me.GroupBox5.Size = New System.Drawing.Size(315, 89)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringTable.Strings2.GetString(26650)
        '
        'tbDiffStation
        '
        Me.tbDiffStation.Location = New System.Drawing.Point(9, 55)
        Me.tbDiffStation.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.tbDiffStation.Name = StringTable.Strings2.GetString(26740)
        Me.tbDiffStation.Size = New System.Drawing.Size(64, 21)
        Me.tbDiffStation.TabIndex = 7
        Me.tbDiffStation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDiffAge
        '
        Me.tbDiffAge.Location = New System.Drawing.Point(9, 31)
        Me.tbDiffAge.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.tbDiffAge.Name = StringTable.Strings2.GetString(26770)
        Me.tbDiffAge.Size = New System.Drawing.Size(64, 21)
        Me.tbDiffAge.TabIndex = 6
        Me.tbDiffAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(80, 57)
        Me.Label4.Name = StringTable.Strings2.GetString(11624)
        Me.Label4.Size = New System.Drawing.Size(182, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = StringTable.Strings2.GetString(26792)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(80, 33)
        Me.Label3.Name = StringTable.Strings2.GetString(8964)
        Me.Label3.Size = New System.Drawing.Size(215, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = StringTable.Strings2.GetString(26862)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbKilometers)
        Me.GroupBox3.Controls.Add(Me.rbNauticalMiles)
        Me.GroupBox3.Location = New System.Drawing.Point(457, 10)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(108, 71)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(26942)
        '
        'rbKilometers
        '
        Me.rbKilometers.AutoSize = True
        Me.rbKilometers.Location = New System.Drawing.Point(9, 43)
        Me.rbKilometers.Name = StringTable.Strings2.GetString(26972)
        Me.rbKilometers.Size = New System.Drawing.Size(84, 19)
        Me.rbKilometers.TabIndex = 1
        Me.rbKilometers.TabStop = True
        Me.rbKilometers.Text = StringTable.Strings2.GetString(27000)
        Me.rbKilometers.UseVisualStyleBackColor = True
        '
        'rbNauticalMiles
        '
        Me.rbNauticalMiles.AutoSize = True
        Me.rbNauticalMiles.Checked = True
        Me.rbNauticalMiles.Location = New System.Drawing.Point(9, 20)
        Me.rbNauticalMiles.Name = StringTable.Strings2.GetString(27024)
        Me.rbNauticalMiles.Size = New System.Drawing.Size(103, 19)
        Me.rbNauticalMiles.TabIndex = 0
        Me.rbNauticalMiles.TabStop = True
        Me.rbNauticalMiles.Text = StringTable.Strings2.GetString(27058)
        Me.rbNauticalMiles.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbUtcOffset)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(301, 10)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(9926)
        Me.GroupBox2.Size = New System.Drawing.Size(146, 71)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(27090)
        '
        'tbUtcOffset
        '
        Me.tbUtcOffset.DecimalPlaces = 1
        Me.tbUtcOffset.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.tbUtcOffset.Location = New System.Drawing.Point(25, 36)
        Me.tbUtcOffset.Maximum = New Decimal(New Integer() {235, 0, 0, 65536})
        Me.tbUtcOffset.Minimum = New Decimal(New Integer() {235, 0, 0, -2147418112})
        Me.tbUtcOffset.Name = StringTable.Strings2.GetString(27138)
        Me.tbUtcOffset.Size = New System.Drawing.Size(64, 21)
        Me.tbUtcOffset.TabIndex = 5
        Me.tbUtcOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 20)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(40, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = StringTable.Strings2.GetString(27164)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbMagVar)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.rbMagVarWest)
        Me.GroupBox1.Controls.Add(Me.rbMagVarEast)
        Me.GroupBox1.Location = New System.Drawing.Point(164, 10)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(131, 71)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(27178)
        '
        'tbMagVar
        '
        Me.tbMagVar.DecimalPlaces = 1
        Me.tbMagVar.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.tbMagVar.Location = New System.Drawing.Point(9, 35)
        Me.tbMagVar.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.tbMagVar.Name = StringTable.Strings2.GetString(27218)
        Me.tbMagVar.Size = New System.Drawing.Size(64, 21)
        Me.tbMagVar.TabIndex = 4
        Me.tbMagVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(54, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = StringTable.Strings2.GetString(27238)
        '
        'rbMagVarWest
        '
        Me.rbMagVarWest.AutoSize = True
        Me.rbMagVarWest.Location = New System.Drawing.Point(79, 45)
        Me.rbMagVarWest.Name = StringTable.Strings2.GetString(27256)
        Me.rbMagVarWest.Size = New System.Drawing.Size(52, 19)
        Me.rbMagVarWest.TabIndex = 2
        Me.rbMagVarWest.Text = StringTable.Strings2.GetString(27284)
        Me.rbMagVarWest.UseVisualStyleBackColor = True
        '
        'rbMagVarEast
        '
        Me.rbMagVarEast.AutoSize = True
        Me.rbMagVarEast.Checked = True
        Me.rbMagVarEast.Location = New System.Drawing.Point(79, 24)
        Me.rbMagVarEast.Name = StringTable.Strings2.GetString(27296)
        Me.rbMagVarEast.Size = New System.Drawing.Size(49, 19)
        Me.rbMagVarEast.TabIndex = 1
        Me.rbMagVarEast.TabStop = True
        Me.rbMagVarEast.Text = StringTable.Strings2.GetString(27324)
        Me.rbMagVarEast.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbVersion230)
        Me.GroupBox4.Controls.Add(Me.rbVersion220)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
        Me.GroupBox4.Size = New System.Drawing.Size(152, 71)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(27336)
        '
        'rbVersion230
        '
        Me.rbVersion230.AutoSize = True
        Me.rbVersion230.Checked = True
        Me.rbVersion230.Location = New System.Drawing.Point(6, 45)
        Me.rbVersion230.Name = StringTable.Strings2.GetString(27374)
        Me.rbVersion230.Size = New System.Drawing.Size(109, 19)
        Me.rbVersion230.TabIndex = 1
        Me.rbVersion230.TabStop = True
        Me.rbVersion230.Text = StringTable.Strings2.GetString(27402)
        Me.rbVersion230.UseVisualStyleBackColor = True
        '
        'rbVersion220
        '
        Me.rbVersion220.AutoSize = True
        Me.rbVersion220.Location = New System.Drawing.Point(6, 21)
        Me.rbVersion220.Name = StringTable.Strings2.GetString(27436)
        Me.rbVersion220.Size = New System.Drawing.Size(93, 19)
        Me.rbVersion220.TabIndex = 0
        Me.rbVersion220.Text = StringTable.Strings2.GetString(27464)
        Me.rbVersion220.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = StringTable.Strings2.GetString(17006)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(578, 417)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = StringTable.Strings2.GetString(27492)
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox2)
        Me.GroupBox16.Location = New System.Drawing.Point(292, 23)
        Me.GroupBox16.Name = StringTable.Strings2.GetString(27520)
        Me.GroupBox16.Size = New System.Drawing.Size(254, 48)
        Me.GroupBox16.TabIndex = 26
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = StringTable.Strings2.GetString(27544)
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.rbChannelAlternate)
        Me.GroupBox15.Controls.Add(Me.rbChannelB)
        Me.GroupBox15.Controls.Add(Me.rbChannelA)
        Me.GroupBox15.Location = New System.Drawing.Point(19, 90)
        Me.GroupBox15.Name = StringTable.Strings2.GetString(27570)
        Me.GroupBox15.Size = New System.Drawing.Size(254, 98)
        Me.GroupBox15.TabIndex = 25
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = StringTable.Strings2.GetString(27594)
        '
        'rbChannelAlternate
        '
        Me.rbChannelAlternate.AutoSize = True
        Me.rbChannelAlternate.Location = New System.Drawing.Point(7, 73)
        Me.rbChannelAlternate.Name = StringTable.Strings2.GetString(27632)
        Me.rbChannelAlternate.Size = New System.Drawing.Size(171, 19)
        Me.rbChannelAlternate.TabIndex = 2
        Me.rbChannelAlternate.Text = StringTable.Strings2.GetString(27672)
        Me.rbChannelAlternate.UseVisualStyleBackColor = True
        '
        'rbChannelB
        '
        Me.rbChannelB.AutoSize = True
        Me.rbChannelB.Location = New System.Drawing.Point(7, 47)
        Me.rbChannelB.Name = StringTable.Strings2.GetString(27728)
        Me.rbChannelB.Size = New System.Drawing.Size(105, 19)
        Me.rbChannelB.TabIndex = 1
        Me.rbChannelB.Text = StringTable.Strings2.GetString(27752)
        Me.rbChannelB.UseVisualStyleBackColor = True
        '
        'rbChannelA
        '
        Me.rbChannelA.AutoSize = True
        Me.rbChannelA.Checked = True
        Me.rbChannelA.Location = New System.Drawing.Point(7, 21)
        Me.rbChannelA.Name = StringTable.Strings2.GetString(27782)
        Me.rbChannelA.Size = New System.Drawing.Size(104, 19)
        Me.rbChannelA.TabIndex = 0
        Me.rbChannelA.TabStop = True
        Me.rbChannelA.Text = StringTable.Strings2.GetString(27806)
        Me.rbChannelA.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox1)
        Me.GroupBox14.Location = New System.Drawing.Point(19, 23)
        Me.GroupBox14.Name = StringTable.Strings2.GetString(27836)
        Me.GroupBox14.Size = New System.Drawing.Size(254, 48)
        Me.GroupBox14.TabIndex = 24
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = StringTable.Strings2.GetString(27860)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = StringTable.Strings2.GetString(27898)
        '
        'BaseGeneralSettings
        '
        Me.Controls.Add(Me.tcGeneralSettings)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(27932)
        Me.Size = New System.Drawing.Size(700, 500)
        Me.TabText = StringTable.Strings2.GetString(10390)
        Me.Text = StringTable.Strings2.GetString(7006)
        CType(Me.udNoOfDecimals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcGeneralSettings.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.grpLogFilePath.ResumeLayout(False)
        Me.grpLogFilePath.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.udInitRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.udCCMaxRudder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCCMaxVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCCMaxAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSave.ResumeLayout(False)
        Me.grpSave.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.grpTagBlockParameters.ResumeLayout(False)
        Me.grpTagBlockParameters.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.tbAltOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblonOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbLatOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.tbDiffStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDiffAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.tbUtcOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbMagVar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
