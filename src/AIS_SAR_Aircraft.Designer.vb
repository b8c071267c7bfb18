Partial Public Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents AssignedModeFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OwnShipCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RaimCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PositionAccuracyLabel As System.Windows.Forms.Label
    Friend WithEvents AltitudeSensorLabel As System.Windows.Forms.Label
    Friend WithEvents AltitudeSensorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PositionAccuracyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MmsiLabel As System.Windows.Forms.Label
    Friend WithEvents MmsiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents SelectedPortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FloatToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortParametersLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DockingRules1 As TD.SandDock.DockingRules
        Me.components = New System.ComponentModel.Container
        DockingRules1 = New TD.SandDock.DockingRules
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.AssignedModeFlagCheckBox = New System.Windows.Forms.CheckBox
        Me.DteCheckBox = New System.Windows.Forms.CheckBox
        Me.OwnShipCheckBox = New System.Windows.Forms.CheckBox
        Me.RaimCheckBox = New System.Windows.Forms.CheckBox
        Me.PositionAccuracyLabel = New System.Windows.Forms.Label
        Me.AltitudeSensorLabel = New System.Windows.Forms.Label
        Me.AltitudeSensorComboBox = New System.Windows.Forms.ComboBox
        Me.PositionAccuracyComboBox = New System.Windows.Forms.ComboBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.MmsiLabel = New System.Windows.Forms.Label
        Me.MmsiTextBox = New System.Windows.Forms.TextBox
        Me.StopButton = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label100 = New System.Windows.Forms.Label
        Me.StartButton = New System.Windows.Forms.Button
        Me.SelectedPortComboBox = New System.Windows.Forms.ComboBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FloatToolStrip = New System.Windows.Forms.ToolStripMenuItem
        Me.DockToolStrip = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseToolStrip = New System.Windows.Forms.ToolStripMenuItem
        Me.PortParametersLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(56914)
        Me.GroupBox1.Size = New System.Drawing.Size(624, 328)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(47874)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 223)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(8446)
        Me.GroupBox2.Size = New System.Drawing.Size(612, 94)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(47910)
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(472, 68)
        Me.CheckBox1.Name = StringTable.Strings2.GetString(5954)
        Me.CheckBox1.Size = New System.Drawing.Size(106, 19)
        Me.CheckBox1.TabIndex = 46
        Me.CheckBox1.Text = StringTable.Strings2.GetString(5980)
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Culture = New System.Globalization.CultureInfo("")
        Me.MaskedTextBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBox1.Location = New System.Drawing.Point(123, 40)
        Me.MaskedTextBox1.Name = StringTable.Strings2.GetString(1638)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(110, 21)
        Me.MaskedTextBox1.TabIndex = 32
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Culture = New System.Globalization.CultureInfo("")
        Me.MaskedTextBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBox2.Location = New System.Drawing.Point(7, 40)
        Me.MaskedTextBox2.Name = StringTable.Strings2.GetString(1674)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(110, 21)
        Me.MaskedTextBox2.TabIndex = 31
        Me.MaskedTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(371, 24)
        Me.Label1.Name = StringTable.Strings2.GetString(1750)
        Me.Label1.Size = New System.Drawing.Size(47, 15)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = StringTable.Strings2.GetString(20662)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(301, 24)
        Me.Label2.Name = StringTable.Strings2.GetString(1796)
        Me.Label2.Size = New System.Drawing.Size(33, 15)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = StringTable.Strings2.GetString(1812)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(236, 24)
        Me.Label3.Name = StringTable.Strings2.GetString(1822)
        Me.Label3.Size = New System.Drawing.Size(33, 15)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = StringTable.Strings2.GetString(1838)
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(374, 40)
        Me.TextBox1.Name = StringTable.Strings2.GetString(20978)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1.TabIndex = 37
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox1, StringTable.Strings2.GetString(35244))
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(304, 40)
        Me.TextBox2.Name = StringTable.Strings2.GetString(1848)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox2, StringTable.Strings2.GetString(1862))
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Location = New System.Drawing.Point(239, 40)
        Me.TextBox3.Name = StringTable.Strings2.GetString(1900)
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3.TabIndex = 34
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox3, StringTable.Strings2.GetString(1914))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(121, 24)
        Me.Label4.Name = StringTable.Strings2.GetString(1954)
        Me.Label4.Size = New System.Drawing.Size(62, 15)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = StringTable.Strings2.GetString(1970)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 24)
        Me.Label5.Name = StringTable.Strings2.GetString(1992)
        Me.Label5.Size = New System.Drawing.Size(51, 15)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = StringTable.Strings2.GetString(2008)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(47938)
        Me.GroupBox3.Size = New System.Drawing.Size(612, 204)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(47964)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.AssignedModeFlagCheckBox)
        Me.GroupBox4.Controls.Add(Me.DteCheckBox)
        Me.GroupBox4.Controls.Add(Me.OwnShipCheckBox)
        Me.GroupBox4.Controls.Add(Me.RaimCheckBox)
        Me.GroupBox4.Controls.Add(Me.PositionAccuracyLabel)
        Me.GroupBox4.Controls.Add(Me.AltitudeSensorLabel)
        Me.GroupBox4.Controls.Add(Me.AltitudeSensorComboBox)
        Me.GroupBox4.Controls.Add(Me.PositionAccuracyComboBox)
        Me.GroupBox4.Controls.Add(Me.NameLabel)
        Me.GroupBox4.Controls.Add(Me.NameTextBox)
        Me.GroupBox4.Controls.Add(Me.MmsiLabel)
        Me.GroupBox4.Controls.Add(Me.MmsiTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(47990)
        Me.GroupBox4.Size = New System.Drawing.Size(593, 175)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(48024)
        '
        'AssignedModeFlagCheckBox
        '
        Me.AssignedModeFlagCheckBox.AutoSize = True
        Me.AssignedModeFlagCheckBox.Location = New System.Drawing.Point(335, 80)
        Me.AssignedModeFlagCheckBox.Name = StringTable.Strings2.GetString(9218)
        Me.AssignedModeFlagCheckBox.Size = New System.Drawing.Size(134, 19)
        Me.AssignedModeFlagCheckBox.TabIndex = 35
        Me.AssignedModeFlagCheckBox.Text = StringTable.Strings2.GetString(9260)
        Me.AssignedModeFlagCheckBox.UseVisualStyleBackColor = True
        '
        'DteCheckBox
        '
        Me.DteCheckBox.AutoSize = True
        Me.DteCheckBox.Location = New System.Drawing.Point(335, 103)
        Me.DteCheckBox.Name = StringTable.Strings2.GetString(9300)
        Me.DteCheckBox.Size = New System.Drawing.Size(50, 19)
        Me.DteCheckBox.TabIndex = 34
        Me.DteCheckBox.Text = StringTable.Strings2.GetString(9316)
        Me.DteCheckBox.UseVisualStyleBackColor = True
        '
        'OwnShipCheckBox
        '
        Me.OwnShipCheckBox.AutoSize = True
        Me.OwnShipCheckBox.Location = New System.Drawing.Point(335, 37)
        Me.OwnShipCheckBox.Name = StringTable.Strings2.GetString(2658)
        Me.OwnShipCheckBox.Size = New System.Drawing.Size(113, 19)
        Me.OwnShipCheckBox.TabIndex = 2
        Me.OwnShipCheckBox.Text = StringTable.Strings2.GetString(2682)
        Me.OwnShipCheckBox.UseVisualStyleBackColor = True
        '
        'RaimCheckBox
        '
        Me.RaimCheckBox.AutoSize = True
        Me.RaimCheckBox.Location = New System.Drawing.Point(335, 126)
        Me.RaimCheckBox.Name = StringTable.Strings2.GetString(2714)
        Me.RaimCheckBox.Size = New System.Drawing.Size(56, 19)
        Me.RaimCheckBox.TabIndex = 24
        Me.RaimCheckBox.Text = StringTable.Strings2.GetString(2732)
        Me.RaimCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RaimCheckBox.UseVisualStyleBackColor = True
        '
        'PositionAccuracyLabel
        '
        Me.PositionAccuracyLabel.AutoSize = True
        Me.PositionAccuracyLabel.Location = New System.Drawing.Point(168, 62)
        Me.PositionAccuracyLabel.Name = StringTable.Strings2.GetString(3174)
        Me.PositionAccuracyLabel.Size = New System.Drawing.Size(102, 15)
        Me.PositionAccuracyLabel.TabIndex = 15
        Me.PositionAccuracyLabel.Text = StringTable.Strings2.GetString(3216)
        '
        'AltitudeSensorLabel
        '
        Me.AltitudeSensorLabel.AutoSize = True
        Me.AltitudeSensorLabel.Location = New System.Drawing.Point(6, 60)
        Me.AltitudeSensorLabel.Name = StringTable.Strings2.GetString(48050)
        Me.AltitudeSensorLabel.Size = New System.Drawing.Size(89, 15)
        Me.AltitudeSensorLabel.TabIndex = 14
        Me.AltitudeSensorLabel.Text = StringTable.Strings2.GetString(48088)
        '
        'AltitudeSensorComboBox
        '
        Me.AltitudeSensorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AltitudeSensorComboBox.FormattingEnabled = True
        Me.AltitudeSensorComboBox.Items.AddRange(New Object() {StringTable.Strings2.GetString(48122), StringTable.Strings2.GetString(48142)})
        Me.AltitudeSensorComboBox.Location = New System.Drawing.Point(10, 76)
        Me.AltitudeSensorComboBox.Name = StringTable.Strings2.GetString(48188)
        Me.AltitudeSensorComboBox.Size = New System.Drawing.Size(146, 23)
        Me.AltitudeSensorComboBox.TabIndex = 13
        '
        'PositionAccuracyComboBox
        '
        Me.PositionAccuracyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PositionAccuracyComboBox.FormattingEnabled = True
        Me.PositionAccuracyComboBox.Items.AddRange(New Object() {StringTable.Strings2.GetString(3654), StringTable.Strings2.GetString(3690)})
        Me.PositionAccuracyComboBox.Location = New System.Drawing.Point(171, 76)
        Me.PositionAccuracyComboBox.Name = StringTable.Strings2.GetString(3726)
        Me.PositionAccuracyComboBox.Size = New System.Drawing.Size(135, 23)
        Me.PositionAccuracyComboBox.TabIndex = 12
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(89, 17)
        Me.NameLabel.Name = StringTable.Strings2.GetString(5716)
        Me.NameLabel.Size = New System.Drawing.Size(28, 15)
        Me.NameLabel.TabIndex = 3
        Me.NameLabel.Text = StringTable.Strings2.GetString(17124)
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(92, 33)
        Me.NameTextBox.Name = StringTable.Strings2.GetString(5766)
        Me.NameTextBox.Size = New System.Drawing.Size(214, 21)
        Me.NameTextBox.TabIndex = 2
        '
        'MmsiLabel
        '
        Me.MmsiLabel.AutoSize = True
        Me.MmsiLabel.Location = New System.Drawing.Point(6, 17)
        Me.MmsiLabel.Name = StringTable.Strings2.GetString(5812)
        Me.MmsiLabel.Size = New System.Drawing.Size(86, 15)
        Me.MmsiLabel.TabIndex = 1
        Me.MmsiLabel.Text = StringTable.Strings2.GetString(5830)
        '
        'MmsiTextBox
        '
        Me.MmsiTextBox.Location = New System.Drawing.Point(9, 34)
        Me.MmsiTextBox.MaxLength = 9
        Me.MmsiTextBox.Name = StringTable.Strings2.GetString(5856)
        Me.MmsiTextBox.Size = New System.Drawing.Size(70, 21)
        Me.MmsiTextBox.TabIndex = 0
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(379, 341)
        Me.StopButton.Name = StringTable.Strings2.GetString(6008)
        Me.StopButton.Size = New System.Drawing.Size(63, 23)
        Me.StopButton.TabIndex = 24
        Me.StopButton.Text = StringTable.Strings2.GetString(6026)
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(187, 343)
        Me.Label11.Name = StringTable.Strings2.GetString(10308)
        Me.Label11.Size = New System.Drawing.Size(100, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = StringTable.Strings2.GetString(10326)
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(300, 341)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5999, 0, 0, 131072})
        Me.NumericUpDown1.Name = StringTable.Strings2.GetString(10366)
        Me.NumericUpDown1.Size = New System.Drawing.Size(52, 21)
        Me.NumericUpDown1.TabIndex = 20
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(35, 345)
        Me.Label100.Name = StringTable.Strings2.GetString(6038)
        Me.Label100.Size = New System.Drawing.Size(32, 15)
        Me.Label100.TabIndex = 22
        Me.Label100.Text = StringTable.Strings2.GetString(6058)
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(468, 342)
        Me.StartButton.Name = StringTable.Strings2.GetString(6072)
        Me.StartButton.Size = New System.Drawing.Size(63, 23)
        Me.StartButton.TabIndex = 21
        Me.StartButton.Text = StringTable.Strings2.GetString(6092)
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'SelectedPortComboBox
        '
        Me.SelectedPortComboBox.FormattingEnabled = True
        Me.SelectedPortComboBox.Location = New System.Drawing.Point(93, 341)
        Me.SelectedPortComboBox.Name = StringTable.Strings2.GetString(6106)
        Me.SelectedPortComboBox.Size = New System.Drawing.Size(87, 23)
        Me.SelectedPortComboBox.TabIndex = 19
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FloatToolStrip, Me.DockToolStrip, Me.ToolStripSeparator1, Me.CloseToolStrip})
        Me.ContextMenuStrip1.Name = StringTable.Strings2.GetString(6178)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'FloatToolStrip
        '
        Me.FloatToolStrip.Name = StringTable.Strings2.GetString(6216)
        Me.FloatToolStrip.Size = New System.Drawing.Size(148, 22)
        Me.FloatToolStrip.Text = StringTable.Strings2.GetString(6234)
        '
        'DockToolStrip
        '
        Me.DockToolStrip.Name = StringTable.Strings2.GetString(6262)
        Me.DockToolStrip.Size = New System.Drawing.Size(148, 22)
        Me.DockToolStrip.Text = StringTable.Strings2.GetString(6278)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = StringTable.Strings2.GetString(6304)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'CloseToolStrip
        '
        Me.CloseToolStrip.Name = StringTable.Strings2.GetString(6346)
        Me.CloseToolStrip.Size = New System.Drawing.Size(148, 22)
        Me.CloseToolStrip.Text = StringTable.Strings2.GetString(6364)
        '
        'PortParametersLabel
        '
        Me.PortParametersLabel.AutoSize = True
        Me.PortParametersLabel.Location = New System.Drawing.Point(93, 369)
        Me.PortParametersLabel.Name = StringTable.Strings2.GetString(6140)
        Me.PortParametersLabel.Size = New System.Drawing.Size(0, 15)
        Me.PortParametersLabel.TabIndex = 25
        '
        'AIS_SAR_Aircraft
        '
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.PortParametersLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.SelectedPortComboBox)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(47874)
        Me.Size = New System.Drawing.Size(639, 393)
        Me.Tag = StringTable.Strings2.GetString(48226)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
