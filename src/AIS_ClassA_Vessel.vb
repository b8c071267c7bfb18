Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AIS_ClassA_Vessel))
        Dim rules2 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(56914)
        Me.GroupBox1.Size = New System.Drawing.Size(643, 372)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(162)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 256)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(202)
        Me.GroupBox2.Size = New System.Drawing.Size(629, 94)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(228)
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(253, 68)
        Me.CheckBox1.Name = StringTable.Strings2.GetString(254)
        Me.CheckBox1.Size = New System.Drawing.Size(55, 19)
        Me.CheckBox1.TabIndex = 52
        Me.CheckBox1.Text = StringTable.Strings2.GetString(272)
        Me.ToolTip1.SetToolTip(Me.CheckBox1, StringTable.Strings2.GetString(286))
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(375, 66)
        Me.ComboBox1.Name = StringTable.Strings2.GetString(348)
        Me.ComboBox1.Size = New System.Drawing.Size(61, 23)
        Me.ComboBox1.TabIndex = 51
        Me.ComboBox1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(317, 69)
        Me.CheckBox2.Name = StringTable.Strings2.GetString(364)
        Me.CheckBox2.Size = New System.Drawing.Size(90, 19)
        Me.CheckBox2.TabIndex = 50
        Me.CheckBox2.Text = StringTable.Strings2.GetString(388)
        Me.ToolTip1.SetToolTip(Me.CheckBox2, StringTable.Strings2.GetString(414))
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(465, 64)
        Me.CheckBox3.Name = StringTable.Strings2.GetString(510)
        Me.CheckBox3.Size = New System.Drawing.Size(88, 19)
        Me.CheckBox3.TabIndex = 49
        Me.CheckBox3.Text = StringTable.Strings2.GetString(536)
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(188, 68)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {709, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {709, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = StringTable.Strings2.GetString(562)
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDown1.TabIndex = 48
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, StringTable.Strings2.GetString(576))
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown2.Location = New System.Drawing.Point(559, 63)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.NumericUpDown2.Name = StringTable.Strings2.GetString(728)
        Me.NumericUpDown2.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDown2.TabIndex = 46
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, StringTable.Strings2.GetString(768))
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox4.Location = New System.Drawing.Point(445, 32)
        Me.CheckBox4.Name = StringTable.Strings2.GetString(806)
        Me.CheckBox4.Size = New System.Drawing.Size(172, 19)
        Me.CheckBox4.TabIndex = 45
        Me.CheckBox4.Text = StringTable.Strings2.GetString(836)
        Me.CheckBox4.ThreeState = True
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(250, 15)
        Me.Label1.Name = StringTable.Strings2.GetString(890)
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = StringTable.Strings2.GetString(918)
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {StringTable.Strings2.GetString(944), StringTable.Strings2.GetString(1002), StringTable.Strings2.GetString(1032), StringTable.Strings2.GetString(1078), StringTable.Strings2.GetString(1144), StringTable.Strings2.GetString(1200), StringTable.Strings2.GetString(1224), StringTable.Strings2.GetString(1250), StringTable.Strings2.GetString(1298), StringTable.Strings2.GetString(1344), StringTable.Strings2.GetString(1400), StringTable.Strings2.GetString(1454), StringTable.Strings2.GetString(1484), StringTable.Strings2.GetString(1514), StringTable.Strings2.GetString(1544), StringTable.Strings2.GetString(1574), ""})
        Me.ComboBox2.Location = New System.Drawing.Point(253, 30)
        Me.ComboBox2.Name = StringTable.Strings2.GetString(1610)
        Me.ComboBox2.Size = New System.Drawing.Size(183, 23)
        Me.ComboBox2.TabIndex = 43
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Culture = New System.Globalization.CultureInfo("")
        Me.MaskedTextBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBox1.Location = New System.Drawing.Point(7, 68)
        Me.MaskedTextBox1.Name = StringTable.Strings2.GetString(1638)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(110, 21)
        Me.MaskedTextBox1.TabIndex = 32
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Culture = New System.Globalization.CultureInfo("")
        Me.MaskedTextBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBox2.Location = New System.Drawing.Point(7, 30)
        Me.MaskedTextBox2.Name = StringTable.Strings2.GetString(1674)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(110, 21)
        Me.MaskedTextBox2.TabIndex = 31
        Me.MaskedTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 52)
        Me.Label2.Name = StringTable.Strings2.GetString(1710)
        Me.Label2.Size = New System.Drawing.Size(34, 15)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = StringTable.Strings2.GetString(1726)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(123, 68)
        Me.TextBox1.Name = StringTable.Strings2.GetString(1736)
        Me.TextBox1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1.TabIndex = 39
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(185, 52)
        Me.Label3.Name = StringTable.Strings2.GetString(1750)
        Me.Label3.Size = New System.Drawing.Size(85, 15)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = StringTable.Strings2.GetString(1768)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(185, 14)
        Me.Label4.Name = StringTable.Strings2.GetString(1796)
        Me.Label4.Size = New System.Drawing.Size(33, 15)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = StringTable.Strings2.GetString(1812)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(120, 14)
        Me.Label5.Name = StringTable.Strings2.GetString(1822)
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = StringTable.Strings2.GetString(1838)
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(188, 30)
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
        Me.TextBox3.Location = New System.Drawing.Point(123, 30)
        Me.TextBox3.Name = StringTable.Strings2.GetString(1900)
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3.TabIndex = 34
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox3, StringTable.Strings2.GetString(1914))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 52)
        Me.Label6.Name = StringTable.Strings2.GetString(1954)
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = StringTable.Strings2.GetString(1970)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 14)
        Me.Label7.Name = StringTable.Strings2.GetString(1992)
        Me.Label7.Size = New System.Drawing.Size(51, 15)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = StringTable.Strings2.GetString(2008)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 38)
        Me.GroupBox3.Name = StringTable.Strings2.GetString(2028)
        Me.GroupBox3.Size = New System.Drawing.Size(631, 214)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.Strings2.GetString(2054)
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(467, 178)
        Me.CheckBox5.Name = StringTable.Strings2.GetString(2080)
        Me.CheckBox5.Size = New System.Drawing.Size(88, 19)
        Me.CheckBox5.TabIndex = 17
        Me.CheckBox5.Text = StringTable.Strings2.GetString(2106)
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.TextBox5)
        Me.GroupBox4.Location = New System.Drawing.Point(465, 19)
        Me.GroupBox4.Name = StringTable.Strings2.GetString(2132)
        Me.GroupBox4.Size = New System.Drawing.Size(164, 142)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.Strings2.GetString(2162)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(78, 96)
        Me.Label8.Name = StringTable.Strings2.GetString(2188)
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = StringTable.Strings2.GetString(2212)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(85, 112)
        Me.TextBox4.MaxLength = 10
        Me.TextBox4.Name = StringTable.Strings2.GetString(2242)
        Me.TextBox4.Size = New System.Drawing.Size(68, 21)
        Me.TextBox4.TabIndex = 9
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox4, StringTable.Strings2.GetString(2264))
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 57)
        Me.Label9.Name = StringTable.Strings2.GetString(2344)
        Me.Label9.Size = New System.Drawing.Size(29, 15)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = StringTable.Strings2.GetString(2360)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = StringTable.Strings2.GetString(2370)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(9, 73)
        Me.DateTimePicker1.Name = StringTable.Strings2.GetString(2412)
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(149, 21)
        Me.DateTimePicker1.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.DateTimePicker1, StringTable.Strings2.GetString(2428))
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 16)
        Me.Label10.Name = StringTable.Strings2.GetString(2482)
        Me.Label10.Size = New System.Drawing.Size(69, 15)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = StringTable.Strings2.GetString(2514)
        '
        'TextBox5
        '
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.Location = New System.Drawing.Point(7, 31)
        Me.TextBox5.MaxLength = 20
        Me.TextBox5.Name = StringTable.Strings2.GetString(2540)
        Me.TextBox5.Size = New System.Drawing.Size(151, 21)
        Me.TextBox5.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBox5, StringTable.Strings2.GetString(2570))
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox6)
        Me.GroupBox5.Controls.Add(Me.CheckBox7)
        Me.GroupBox5.Controls.Add(Me.Panel1)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.TextBox9)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.ComboBox3)
        Me.GroupBox5.Controls.Add(Me.ComboBox4)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.ComboBox5)
        Me.GroupBox5.Controls.Add(Me.ComboBox6)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.TextBox10)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.TextBox11)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TextBox12)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBox13)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox5.Name = StringTable.Strings2.GetString(2610)
        Me.GroupBox5.Size = New System.Drawing.Size(452, 189)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringTable.Strings2.GetString(2636)
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.Location = New System.Drawing.Point(206, 13)
        Me.CheckBox6.Name = StringTable.Strings2.GetString(2658)
        Me.CheckBox6.Size = New System.Drawing.Size(113, 19)
        Me.CheckBox6.TabIndex = 25
        Me.CheckBox6.Text = StringTable.Strings2.GetString(2682)
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox7.Location = New System.Drawing.Point(309, 156)
        Me.CheckBox7.Name = StringTable.Strings2.GetString(2714)
        Me.CheckBox7.Size = New System.Drawing.Size(56, 19)
        Me.CheckBox7.TabIndex = 24
        Me.CheckBox7.Text = StringTable.Strings2.GetString(2732)
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(384, 101)
        Me.Panel1.Name = StringTable.Strings2.GetString(2806)
        Me.Panel1.Size = New System.Drawing.Size(55, 80)
        Me.Panel1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Panel1, StringTable.Strings2.GetString(2836))
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(381, 55)
        Me.Label11.Name = StringTable.Strings2.GetString(2884)
        Me.Label11.Size = New System.Drawing.Size(67, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = StringTable.Strings2.GetString(2902)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(322, 55)
        Me.Label12.Name = StringTable.Strings2.GetString(2926)
        Me.Label12.Size = New System.Drawing.Size(66, 15)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = StringTable.Strings2.GetString(2944)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(383, 16)
        Me.Label13.Name = StringTable.Strings2.GetString(2968)
        Me.Label13.Size = New System.Drawing.Size(66, 15)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = StringTable.Strings2.GetString(2986)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(322, 16)
        Me.Label14.Name = StringTable.Strings2.GetString(3010)
        Me.Label14.Size = New System.Drawing.Size(65, 15)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = StringTable.Strings2.GetString(3028)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(325, 73)
        Me.TextBox6.Name = StringTable.Strings2.GetString(3052)
        Me.TextBox6.Size = New System.Drawing.Size(54, 21)
        Me.TextBox6.TabIndex = 19
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox6, StringTable.Strings2.GetString(3068))
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(325, 31)
        Me.TextBox7.Name = StringTable.Strings2.GetString(3080)
        Me.TextBox7.Size = New System.Drawing.Size(54, 21)
        Me.TextBox7.TabIndex = 18
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox7, StringTable.Strings2.GetString(3096))
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(384, 73)
        Me.TextBox8.Name = StringTable.Strings2.GetString(3106)
        Me.TextBox8.Size = New System.Drawing.Size(54, 21)
        Me.TextBox8.TabIndex = 17
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox8, StringTable.Strings2.GetString(3122))
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(384, 31)
        Me.TextBox9.Name = StringTable.Strings2.GetString(3144)
        Me.TextBox9.Size = New System.Drawing.Size(54, 21)
        Me.TextBox9.TabIndex = 16
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox9, StringTable.Strings2.GetString(3160))
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(165, 138)
        Me.Label15.Name = StringTable.Strings2.GetString(3174)
        Me.Label15.Size = New System.Drawing.Size(102, 15)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = StringTable.Strings2.GetString(3216)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 138)
        Me.Label16.Name = StringTable.Strings2.GetString(3254)
        Me.Label16.Size = New System.Drawing.Size(91, 15)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = StringTable.Strings2.GetString(3292)
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {StringTable.Strings2.GetString(3326), StringTable.Strings2.GetString(3360), StringTable.Strings2.GetString(3378), StringTable.Strings2.GetString(3404), StringTable.Strings2.GetString(3438), StringTable.Strings2.GetString(3464), StringTable.Strings2.GetString(3488), StringTable.Strings2.GetString(3534), StringTable.Strings2.GetString(3562), StringTable.Strings2.GetString(3588), "", ""})
        Me.ComboBox3.Location = New System.Drawing.Point(7, 156)
        Me.ComboBox3.Name = StringTable.Strings2.GetString(3616)
        Me.ComboBox3.Size = New System.Drawing.Size(146, 23)
        Me.ComboBox3.TabIndex = 13
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {StringTable.Strings2.GetString(3654), StringTable.Strings2.GetString(3690)})
        Me.ComboBox4.Location = New System.Drawing.Point(168, 156)
        Me.ComboBox4.Name = StringTable.Strings2.GetString(3726)
        Me.ComboBox4.Size = New System.Drawing.Size(135, 23)
        Me.ComboBox4.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(95, 95)
        Me.Label17.Name = StringTable.Strings2.GetString(3768)
        Me.Label17.Size = New System.Drawing.Size(82, 15)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = StringTable.Strings2.GetString(3800)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(96, 55)
        Me.Label18.Name = StringTable.Strings2.GetString(3830)
        Me.Label18.Size = New System.Drawing.Size(74, 15)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = StringTable.Strings2.GetString(3860)
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {StringTable.Strings2.GetString(3326), StringTable.Strings2.GetString(3888), StringTable.Strings2.GetString(3954), StringTable.Strings2.GetString(4020), StringTable.Strings2.GetString(4086), StringTable.Strings2.GetString(4152), StringTable.Strings2.GetString(4180), StringTable.Strings2.GetString(4208), StringTable.Strings2.GetString(4236), StringTable.Strings2.GetString(3588)})
        Me.ComboBox5.Location = New System.Drawing.Point(98, 111)
        Me.ComboBox5.Name = StringTable.Strings2.GetString(4264)
        Me.ComboBox5.Size = New System.Drawing.Size(264, 23)
        Me.ComboBox5.TabIndex = 9
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {StringTable.Strings2.GetString(4296), StringTable.Strings2.GetString(4326), StringTable.Strings2.GetString(4356), StringTable.Strings2.GetString(4410), StringTable.Strings2.GetString(4456), StringTable.Strings2.GetString(4500), StringTable.Strings2.GetString(4574), StringTable.Strings2.GetString(4644), StringTable.Strings2.GetString(4730), StringTable.Strings2.GetString(4798), StringTable.Strings2.GetString(4844), StringTable.Strings2.GetString(4892), StringTable.Strings2.GetString(4938), StringTable.Strings2.GetString(4984), StringTable.Strings2.GetString(5004), StringTable.Strings2.GetString(5042), StringTable.Strings2.GetString(5062), StringTable.Strings2.GetString(5082), StringTable.Strings2.GetString(5118), StringTable.Strings2.GetString(5194), StringTable.Strings2.GetString(5256), StringTable.Strings2.GetString(5284), StringTable.Strings2.GetString(5312), StringTable.Strings2.GetString(5360), StringTable.Strings2.GetString(5410), StringTable.Strings2.GetString(5452), StringTable.Strings2.GetString(5486), StringTable.Strings2.GetString(5512), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.ComboBox6.Location = New System.Drawing.Point(98, 72)
        Me.ComboBox6.Name = StringTable.Strings2.GetString(5536)
        Me.ComboBox6.Size = New System.Drawing.Size(221, 23)
        Me.ComboBox6.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 95)
        Me.Label19.Name = StringTable.Strings2.GetString(5566)
        Me.Label19.Size = New System.Drawing.Size(76, 15)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = StringTable.Strings2.GetString(5594)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(6, 112)
        Me.TextBox10.MaxLength = 9
        Me.TextBox10.Name = StringTable.Strings2.GetString(5618)
        Me.TextBox10.Size = New System.Drawing.Size(81, 21)
        Me.TextBox10.TabIndex = 6
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 55)
        Me.Label20.Name = StringTable.Strings2.GetString(5644)
        Me.Label20.Size = New System.Drawing.Size(56, 15)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = StringTable.Strings2.GetString(5670)
        '
        'TextBox11
        '
        Me.TextBox11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox11.Location = New System.Drawing.Point(6, 72)
        Me.TextBox11.MaxLength = 7
        Me.TextBox11.Name = StringTable.Strings2.GetString(5692)
        Me.TextBox11.Size = New System.Drawing.Size(81, 21)
        Me.TextBox11.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(95, 14)
        Me.Label21.Name = StringTable.Strings2.GetString(5716)
        Me.Label21.Size = New System.Drawing.Size(93, 15)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = StringTable.Strings2.GetString(5734)
        '
        'TextBox12
        '
        Me.TextBox12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox12.Location = New System.Drawing.Point(96, 32)
        Me.TextBox12.MaxLength = 20
        Me.TextBox12.Name = StringTable.Strings2.GetString(5766)
        Me.TextBox12.Size = New System.Drawing.Size(223, 21)
        Me.TextBox12.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBox12, StringTable.Strings2.GetString(5782))
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 15)
        Me.Label22.Name = StringTable.Strings2.GetString(5812)
        Me.Label22.Size = New System.Drawing.Size(86, 15)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = StringTable.Strings2.GetString(5830)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(6, 33)
        Me.TextBox13.MaxLength = 9
        Me.TextBox13.Name = StringTable.Strings2.GetString(5856)
        Me.TextBox13.Size = New System.Drawing.Size(81, 21)
        Me.TextBox13.TabIndex = 0
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown3.Location = New System.Drawing.Point(559, 176)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.NumericUpDown3.Name = StringTable.Strings2.GetString(5872)
        Me.NumericUpDown3.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown3.TabIndex = 13
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown3, StringTable.Strings2.GetString(5912))
        Me.NumericUpDown3.Value = New Decimal(New Integer() {360, 0, 0, 0})
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(325, 385)
        Me.CheckBox8.Name = StringTable.Strings2.GetString(5954)
        Me.CheckBox8.Size = New System.Drawing.Size(106, 19)
        Me.CheckBox8.TabIndex = 19
        Me.CheckBox8.Text = StringTable.Strings2.GetString(5980)
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(469, 381)
        Me.Button1.Name = StringTable.Strings2.GetString(6008)
        Me.Button1.Size = New System.Drawing.Size(63, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = StringTable.Strings2.GetString(6026)
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(54, 382)
        Me.Label23.Name = StringTable.Strings2.GetString(6038)
        Me.Label23.Size = New System.Drawing.Size(32, 15)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = StringTable.Strings2.GetString(6058)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(558, 382)
        Me.Button2.Name = StringTable.Strings2.GetString(6072)
        Me.Button2.Size = New System.Drawing.Size(63, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = StringTable.Strings2.GetString(6092)
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(89, 379)
        Me.ComboBox7.Name = StringTable.Strings2.GetString(6106)
        Me.ComboBox7.Size = New System.Drawing.Size(87, 23)
        Me.ComboBox7.TabIndex = 12
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(86, 405)
        Me.Label24.Name = StringTable.Strings2.GetString(6140)
        Me.Label24.Size = New System.Drawing.Size(0, 15)
        Me.Label24.TabIndex = 18
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator1, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = StringTable.Strings2.GetString(6178)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = StringTable.Strings2.GetString(6216)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem1.Text = StringTable.Strings2.GetString(6234)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = StringTable.Strings2.GetString(6262)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem2.Text = StringTable.Strings2.GetString(6278)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = StringTable.Strings2.GetString(6304)
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = StringTable.Strings2.GetString(6346)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem3.Text = StringTable.Strings2.GetString(6364)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(16, 379)
        Me.TextBox14.Name = StringTable.Strings2.GetString(6392)
        Me.TextBox14.Size = New System.Drawing.Size(27, 21)
        Me.TextBox14.TabIndex = 42
        Me.TextBox14.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(384, 17)
        Me.Label25.Name = StringTable.Strings2.GetString(6412)
        Me.Label25.Size = New System.Drawing.Size(31, 15)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = StringTable.Strings2.GetString(6430)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(418, 15)
        Me.TextBox15.Name = StringTable.Strings2.GetString(6442)
        Me.TextBox15.Size = New System.Drawing.Size(219, 21)
        Me.TextBox15.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.TextBox15, StringTable.Strings2.GetString(6456))
        '
        'AIS_ClassA_Vessel
        '
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.GroupBox1)
        rules2.AllowDockBottom = False
        rules2.AllowDockLeft = False
        rules2.AllowDockRight = False
        rules2.AllowDockTop = False
        rules2.AllowFloat = True
        rules2.AllowTab = True
        Me.DockingRules = rules2
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(6594)
        Me.Size = New System.Drawing.Size(660, 427)
        Me.Tag = StringTable.Strings2.GetString(6632)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
