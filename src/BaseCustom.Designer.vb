Partial Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnLon = New System.Windows.Forms.Button()
        Me.btnLat = New System.Windows.Forms.Button()
        Me.chkControlCenter = New System.Windows.Forms.CheckBox()
        Me.lblGps = New System.Windows.Forms.Label()
        Me.cmbAvailableGps = New System.Windows.Forms.ComboBox()
        Me.chkGps = New System.Windows.Forms.CheckBox()
        Me.btnRudder = New System.Windows.Forms.Button()
        Me.chkBurstMode = New System.Windows.Forms.CheckBox()
        Me.btnUtc = New System.Windows.Forms.Button()
        Me.btnVelocity = New System.Windows.Forms.Button()
        Me.btnCourse = New System.Windows.Forms.Button()
        Me.btnAltitude = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tbCustomSentences = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbAlt = New System.Windows.Forms.TextBox()
        Me.tbCourse = New System.Windows.Forms.TextBox()
        Me.tbVelocity = New System.Windows.Forms.TextBox()
        Me.tbRudder = New System.Windows.Forms.TextBox()
        Me.tbLat = New System.Windows.Forms.TextBox()
        Me.tbLon = New System.Windows.Forms.TextBox()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Checked = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(423, 89)
        Me.chkChecksum.Name = StringTable.Strings2.GetString(5954)
        Me.chkChecksum.Size = New System.Drawing.Size(106, 19)
        Me.chkChecksum.TabIndex = 18
        Me.chkChecksum.Text = StringTable.Strings2.GetString(5980)
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'tbDesc
        '
        Me.tbDesc.Location = New System.Drawing.Point(313, 10)
        Me.tbDesc.Name = StringTable.Strings2.GetString(13996)
        Me.tbDesc.Size = New System.Drawing.Size(213, 21)
        Me.tbDesc.TabIndex = 58
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(275, 13)
        Me.Label12.Name = StringTable.Strings2.GetString(6412)
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = StringTable.Strings2.GetString(6430)
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(383, 383)
        Me.btnStop.Name = StringTable.Strings2.GetString(6008)
        Me.btnStop.Size = New System.Drawing.Size(63, 23)
        Me.btnStop.TabIndex = 57
        Me.btnStop.Text = StringTable.Strings2.GetString(6026)
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 8.25!)
        Me.Label11.Location = New System.Drawing.Point(210, 388)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 2
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tbInterval.Location = New System.Drawing.Point(313, 384)
        Me.tbInterval.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.tbInterval.Name = StringTable.Strings2.GetString(10366)
        Me.tbInterval.Size = New System.Drawing.Size(59, 21)
        Me.tbInterval.TabIndex = 52
        Me.tbInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(61, 388)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 55
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(93, 407)
        Me.lblPortParameters.Name = StringTable.Strings2.GetString(6140)
        Me.lblPortParameters.Size = New System.Drawing.Size(0, 15)
        Me.lblPortParameters.TabIndex = 54
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(475, 383)
        Me.btnStart.Name = StringTable.Strings2.GetString(6072)
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 53
        Me.btnStart.Text = StringTable.Strings2.GetString(6092)
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.FormattingEnabled = True
        Me.cmbSelectedPort.Location = New System.Drawing.Point(96, 383)
        Me.cmbSelectedPort.Name = StringTable.Strings2.GetString(6106)
        Me.cmbSelectedPort.Size = New System.Drawing.Size(87, 23)
        Me.cmbSelectedPort.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(549, 349)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(10390)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnLon)
        Me.GroupBox4.Controls.Add(Me.btnLat)
        Me.GroupBox4.Controls.Add(Me.chkControlCenter)
        Me.GroupBox4.Controls.Add(Me.lblGps)
        Me.GroupBox4.Controls.Add(Me.cmbAvailableGps)
        Me.GroupBox4.Controls.Add(Me.chkGps)
        Me.GroupBox4.Controls.Add(Me.btnRudder)
        Me.GroupBox4.Controls.Add(Me.chkBurstMode)
        Me.GroupBox4.Controls.Add(Me.chkChecksum)
        Me.GroupBox4.Controls.Add(Me.btnUtc)
        Me.GroupBox4.Controls.Add(Me.btnVelocity)
        Me.GroupBox4.Controls.Add(Me.btnCourse)
        Me.GroupBox4.Controls.Add(Me.btnAltitude)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 221)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(19556)
        Me.GroupBox4.Size = New System.Drawing.Size(532, 122)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(19578)
        '
        'btnLon
        '
        Me.btnLon.Location = New System.Drawing.Point(451, 35)
        Me.btnLon.Name = StringTable.Strings2.GetString(19828)
        Me.btnLon.Size = New System.Drawing.Size(71, 23)
        Me.btnLon.TabIndex = 26
        Me.btnLon.Text = StringTable.Strings2.GetString(1970)
        Me.btnLon.UseVisualStyleBackColor = True
        '
        'btnLat
        '
        Me.btnLat.Location = New System.Drawing.Point(366, 35)
        Me.btnLat.Name = StringTable.Strings2.GetString(19844)
        Me.btnLat.Size = New System.Drawing.Size(71, 23)
        Me.btnLat.TabIndex = 25
        Me.btnLat.Text = StringTable.Strings2.GetString(2008)
        Me.btnLat.UseVisualStyleBackColor = True
        '
        'chkControlCenter
        '
        Me.chkControlCenter.AutoSize = True
        Me.chkControlCenter.Checked = True
        Me.chkControlCenter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkControlCenter.Location = New System.Drawing.Point(6, 64)
        Me.chkControlCenter.Name = StringTable.Strings2.GetString(19860)
        Me.chkControlCenter.Size = New System.Drawing.Size(132, 19)
        Me.chkControlCenter.TabIndex = 24
        Me.chkControlCenter.Text = StringTable.Strings2.GetString(19896)
        Me.ToolTip1.SetToolTip(Me.chkControlCenter, StringTable.Strings2.GetString(19938))
        Me.chkControlCenter.UseVisualStyleBackColor = True
        '
        'lblGps
        '
        Me.lblGps.AutoSize = True
        Me.lblGps.Location = New System.Drawing.Point(150, 70)
        Me.lblGps.Name = StringTable.Strings2.GetString(20066)
        Me.lblGps.Size = New System.Drawing.Size(79, 15)
        Me.lblGps.TabIndex = 23
        Me.lblGps.Text = StringTable.Strings2.GetString(20082)
        Me.lblGps.Visible = False
        '
        'cmbAvailableGps
        '
        Me.cmbAvailableGps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvailableGps.FormattingEnabled = True
        Me.cmbAvailableGps.Location = New System.Drawing.Point(150, 87)
        Me.cmbAvailableGps.Name = StringTable.Strings2.GetString(20110)
        Me.cmbAvailableGps.Size = New System.Drawing.Size(75, 23)
        Me.cmbAvailableGps.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.cmbAvailableGps, StringTable.Strings2.GetString(20144))
        Me.cmbAvailableGps.Visible = False
        '
        'chkGps
        '
        Me.chkGps.AutoSize = True
        Me.chkGps.Location = New System.Drawing.Point(6, 89)
        Me.chkGps.Name = StringTable.Strings2.GetString(20234)
        Me.chkGps.Size = New System.Drawing.Size(118, 19)
        Me.chkGps.TabIndex = 21
        Me.chkGps.Text = StringTable.Strings2.GetString(20250)
        Me.ToolTip1.SetToolTip(Me.chkGps, StringTable.Strings2.GetString(19938))
        Me.chkGps.UseVisualStyleBackColor = True
        '
        'btnRudder
        '
        Me.btnRudder.Location = New System.Drawing.Point(294, 35)
        Me.btnRudder.Name = StringTable.Strings2.GetString(20286)
        Me.btnRudder.Size = New System.Drawing.Size(58, 23)
        Me.btnRudder.TabIndex = 20
        Me.btnRudder.Text = StringTable.Strings2.GetString(20308)
        Me.btnRudder.UseVisualStyleBackColor = True
        '
        'chkBurstMode
        '
        Me.chkBurstMode.AutoSize = True
        Me.chkBurstMode.Location = New System.Drawing.Point(330, 89)
        Me.chkBurstMode.Name = StringTable.Strings2.GetString(20324)
        Me.chkBurstMode.Size = New System.Drawing.Size(89, 19)
        Me.chkBurstMode.TabIndex = 19
        Me.chkBurstMode.Text = StringTable.Strings2.GetString(20352)
        Me.ToolTip1.SetToolTip(Me.chkBurstMode, StringTable.Strings2.GetString(20376))
        Me.chkBurstMode.UseVisualStyleBackColor = True
        '
        'btnUtc
        '
        Me.btnUtc.Location = New System.Drawing.Point(222, 35)
        Me.btnUtc.Name = StringTable.Strings2.GetString(20526)
        Me.btnUtc.Size = New System.Drawing.Size(58, 23)
        Me.btnUtc.TabIndex = 3
        Me.btnUtc.Text = StringTable.Strings2.GetString(20542)
        Me.btnUtc.UseVisualStyleBackColor = True
        '
        'btnVelocity
        '
        Me.btnVelocity.Location = New System.Drawing.Point(150, 35)
        Me.btnVelocity.Name = StringTable.Strings2.GetString(20552)
        Me.btnVelocity.Size = New System.Drawing.Size(58, 23)
        Me.btnVelocity.TabIndex = 2
        Me.btnVelocity.Text = StringTable.Strings2.GetString(20578)
        Me.btnVelocity.UseVisualStyleBackColor = True
        '
        'btnCourse
        '
        Me.btnCourse.Location = New System.Drawing.Point(78, 35)
        Me.btnCourse.Name = StringTable.Strings2.GetString(20598)
        Me.btnCourse.Size = New System.Drawing.Size(58, 23)
        Me.btnCourse.TabIndex = 1
        Me.btnCourse.Text = StringTable.Strings2.GetString(20620)
        Me.btnCourse.UseVisualStyleBackColor = True
        '
        'btnAltitude
        '
        Me.btnAltitude.Location = New System.Drawing.Point(6, 35)
        Me.btnAltitude.Name = StringTable.Strings2.GetString(20636)
        Me.btnAltitude.Size = New System.Drawing.Size(58, 23)
        Me.btnAltitude.TabIndex = 0
        Me.btnAltitude.Text = StringTable.Strings2.GetString(20662)
        Me.btnAltitude.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.tbCustomSentences)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox3.Size = New System.Drawing.Size(532, 196)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(20682)
        '
        'tbCustomSentences
        '
        Me.tbCustomSentences.Location = New System.Drawing.Point(6, 19)
        Me.tbCustomSentences.Multiline = True
        Me.tbCustomSentences.Name = StringTable.Strings2.GetString(20782)
        Me.tbCustomSentences.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbCustomSentences.Size = New System.Drawing.Size(516, 171)
        Me.tbCustomSentences.TabIndex = 0
        Me.tbCustomSentences.WordWrap = False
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
        'tbAlt
        '
        Me.tbAlt.Location = New System.Drawing.Point(554, 66)
        Me.tbAlt.Name = StringTable.Strings2.GetString(20820)
        Me.tbAlt.Size = New System.Drawing.Size(43, 21)
        Me.tbAlt.TabIndex = 60
        Me.tbAlt.Visible = False
        '
        'tbCourse
        '
        Me.tbCourse.Location = New System.Drawing.Point(554, 92)
        Me.tbCourse.Name = StringTable.Strings2.GetString(8362)
        Me.tbCourse.Size = New System.Drawing.Size(43, 21)
        Me.tbCourse.TabIndex = 61
        Me.tbCourse.Visible = False
        '
        'tbVelocity
        '
        Me.tbVelocity.Location = New System.Drawing.Point(554, 118)
        Me.tbVelocity.Name = StringTable.Strings2.GetString(8382)
        Me.tbVelocity.Size = New System.Drawing.Size(43, 21)
        Me.tbVelocity.TabIndex = 62
        Me.tbVelocity.Visible = False
        '
        'tbRudder
        '
        Me.tbRudder.Location = New System.Drawing.Point(554, 144)
        Me.tbRudder.Name = StringTable.Strings2.GetString(6392)
        Me.tbRudder.Size = New System.Drawing.Size(43, 21)
        Me.tbRudder.TabIndex = 63
        Me.tbRudder.Visible = False
        '
        'tbLat
        '
        Me.tbLat.Location = New System.Drawing.Point(554, 171)
        Me.tbLat.Name = StringTable.Strings2.GetString(20834)
        Me.tbLat.Size = New System.Drawing.Size(43, 21)
        Me.tbLat.TabIndex = 64
        Me.tbLat.Visible = False
        '
        'tbLon
        '
        Me.tbLon.Location = New System.Drawing.Point(554, 198)
        Me.tbLon.Name = StringTable.Strings2.GetString(20848)
        Me.tbLon.Size = New System.Drawing.Size(43, 21)
        Me.tbLon.TabIndex = 65
        Me.tbLon.Visible = False
        '
        'BaseCustom
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.tbLon)
        Me.Controls.Add(Me.tbLat)
        Me.Controls.Add(Me.tbRudder)
        Me.Controls.Add(Me.tbVelocity)
        Me.Controls.Add(Me.tbCourse)
        Me.Controls.Add(Me.tbAlt)
        Me.Controls.Add(Me.tbDesc)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.tbInterval)
        Me.Controls.Add(Me.lblPortParameters)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.cmbSelectedPort)
        Me.Controls.Add(Me.GroupBox1)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(20862)
        Me.Size = New System.Drawing.Size(621, 436)
        Me.Tag = StringTable.Strings2.GetString(20886)
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Friend WithEvents chkChecksum As System.Windows.Forms.CheckBox
    Friend WithEvents tbDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cmbSelectedPort As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnLon As System.Windows.Forms.Button
    Friend WithEvents btnLat As System.Windows.Forms.Button
    Friend WithEvents chkControlCenter As System.Windows.Forms.CheckBox
    Friend WithEvents lblGps As System.Windows.Forms.Label
    Friend WithEvents cmbAvailableGps As System.Windows.Forms.ComboBox
    Friend WithEvents chkGps As System.Windows.Forms.CheckBox
    Friend WithEvents btnRudder As System.Windows.Forms.Button
    Friend WithEvents chkBurstMode As System.Windows.Forms.CheckBox
    Friend WithEvents btnUtc As System.Windows.Forms.Button
    Friend WithEvents btnVelocity As System.Windows.Forms.Button
    Friend WithEvents btnCourse As System.Windows.Forms.Button
    Friend WithEvents btnAltitude As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbCustomSentences As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tbAlt As System.Windows.Forms.TextBox
    Friend WithEvents tbCourse As System.Windows.Forms.TextBox
    Friend WithEvents tbVelocity As System.Windows.Forms.TextBox
    Friend WithEvents tbRudder As System.Windows.Forms.TextBox
    Friend WithEvents tbLat As System.Windows.Forms.TextBox
    Friend WithEvents tbLon As System.Windows.Forms.TextBox
End Class
