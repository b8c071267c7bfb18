Imports TD.SandDock

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseCommSettings))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HandShakingCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ReloadButton = New System.Windows.Forms.Button()
        Me.CommSettingsGrid = New System.Windows.Forms.DataGridView()
        Me.PortNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaudRateColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataBitsColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ParityColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.StopBitsColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Nmea2000DeviceColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UdpGrid = New System.Windows.Forms.DataGridView()
        Me.TagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IpAddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocalPortColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemotePortColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TtlColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSettings1 = New FenteNix.dsSettings()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSettings2 = New FenteNix.dsSettings()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CommSettingsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UdpGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSettings1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSettings2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(504, 390)
        Me.OkButton.Name = StringTable.Strings2.GetString(15882)
        Me.OkButton.Size = New System.Drawing.Size(102, 23)
        Me.OkButton.TabIndex = 4
        Me.OkButton.Text = StringTable.Strings2.GetString(15896)
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'HandShakingCheckBox
        '
        Me.HandShakingCheckBox.AutoSize = True
        Me.HandShakingCheckBox.Location = New System.Drawing.Point(15, 310)
        Me.HandShakingCheckBox.Name = StringTable.Strings2.GetString(15928)
        Me.HandShakingCheckBox.Size = New System.Drawing.Size(177, 19)
        Me.HandShakingCheckBox.TabIndex = 8
        Me.HandShakingCheckBox.Text = StringTable.Strings2.GetString(15966)
        Me.ToolTip1.SetToolTip(Me.HandShakingCheckBox, StringTable.Strings2.GetString(16016))
        Me.HandShakingCheckBox.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(19, 21)
        Me.TabControl1.Name = StringTable.Strings2.GetString(16074)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(603, 345)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = StringTable.Strings2.GetString(16100)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(595, 317)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = StringTable.Strings2.GetString(16120)
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.HandShakingCheckBox)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ReloadButton)
        Me.GroupBox1.Controls.Add(Me.CommSettingsGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, -19)
        Me.GroupBox1.Name = StringTable.Strings2.GetString(8340)
        Me.GroupBox1.Size = New System.Drawing.Size(599, 349)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Strings2.GetString(16174)
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(114, 219)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = StringTable.Strings2.GetString(16244)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(472, 83)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = resources.GetString(StringTable.Strings2.GetString(16264))
        '
        'ReloadButton
        '
        Me.ReloadButton.Location = New System.Drawing.Point(15, 217)
        Me.ReloadButton.Name = StringTable.Strings2.GetString(16294)
        Me.ReloadButton.Size = New System.Drawing.Size(83, 23)
        Me.ReloadButton.TabIndex = 4
        Me.ReloadButton.Text = StringTable.Strings2.GetString(16316)
        Me.ReloadButton.UseVisualStyleBackColor = True
        '
        'CommSettingsGrid
        '
        Me.CommSettingsGrid.AllowUserToAddRows = False
        Me.CommSettingsGrid.AllowUserToDeleteRows = False
        Me.CommSettingsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CommSettingsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PortNameColumn, Me.BaudRateColumn, Me.DataBitsColumn, Me.ParityColumn, Me.StopBitsColumn, Me.Nmea2000DeviceColumn, Me.StatusColumn})
        Me.CommSettingsGrid.Location = New System.Drawing.Point(15, 34)
        Me.CommSettingsGrid.MultiSelect = False
        Me.CommSettingsGrid.Name = StringTable.Strings2.GetString(16350)
        Me.CommSettingsGrid.RowHeadersVisible = False
        Me.CommSettingsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CommSettingsGrid.Size = New System.Drawing.Size(561, 177)
        Me.CommSettingsGrid.TabIndex = 3
        '
        'PortNameColumn
        '
        Me.PortNameColumn.DataPropertyName = StringTable.Strings2.GetString(16384)
        Me.PortNameColumn.HeaderText = StringTable.Strings2.GetString(16384)
        Me.PortNameColumn.Name = StringTable.Strings2.GetString(16384)
        Me.PortNameColumn.ReadOnly = True
        Me.PortNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PortNameColumn.Width = 70
        '
        'BaudRateColumn
        '
        Me.BaudRateColumn.DataPropertyName = StringTable.Strings2.GetString(16404)
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.BaudRateColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.BaudRateColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.BaudRateColumn.HeaderText = StringTable.Strings2.GetString(16404)
        Me.BaudRateColumn.Items.AddRange(New Object() {StringTable.Strings2.GetString(16424), StringTable.Strings2.GetString(16434), StringTable.Strings2.GetString(16444), StringTable.Strings2.GetString(16456), StringTable.Strings2.GetString(16468), StringTable.Strings2.GetString(16480), StringTable.Strings2.GetString(16492), StringTable.Strings2.GetString(16506), StringTable.Strings2.GetString(16520), StringTable.Strings2.GetString(16534), StringTable.Strings2.GetString(16548), StringTable.Strings2.GetString(16562), StringTable.Strings2.GetString(16576), StringTable.Strings2.GetString(16592), StringTable.Strings2.GetString(16608), StringTable.Strings2.GetString(16624)})
        Me.BaudRateColumn.Name = StringTable.Strings2.GetString(16404)
        Me.BaudRateColumn.Width = 70
        '
        'DataBitsColumn
        '
        Me.DataBitsColumn.DataPropertyName = StringTable.Strings2.GetString(16640)
        Me.DataBitsColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataBitsColumn.HeaderText = StringTable.Strings2.GetString(16640)
        Me.DataBitsColumn.Items.AddRange(New Object() {StringTable.Strings2.GetString(16660), StringTable.Strings2.GetString(16666), StringTable.Strings2.GetString(16672), StringTable.Strings2.GetString(16678)})
        Me.DataBitsColumn.Name = StringTable.Strings2.GetString(16640)
        Me.DataBitsColumn.Width = 60
        '
        'ParityColumn
        '
        Me.ParityColumn.DataPropertyName = StringTable.Strings2.GetString(16684)
        Me.ParityColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ParityColumn.HeaderText = StringTable.Strings2.GetString(16684)
        Me.ParityColumn.Items.AddRange(New Object() {StringTable.Strings2.GetString(16700), StringTable.Strings2.GetString(16712), StringTable.Strings2.GetString(16722), StringTable.Strings2.GetString(16734), StringTable.Strings2.GetString(16746)})
        Me.ParityColumn.Name = StringTable.Strings2.GetString(16684)
        Me.ParityColumn.Width = 60
        '
        'StopBitsColumn
        '
        Me.StopBitsColumn.DataPropertyName = StringTable.Strings2.GetString(16760)
        Me.StopBitsColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.StopBitsColumn.HeaderText = StringTable.Strings2.GetString(16760)
        Me.StopBitsColumn.Items.AddRange(New Object() {StringTable.Strings2.GetString(16780), StringTable.Strings2.GetString(16790), StringTable.Strings2.GetString(16818)})
        Me.StopBitsColumn.Name = StringTable.Strings2.GetString(16760)
        Me.StopBitsColumn.Width = 60
        '
        'Nmea2000DeviceColumn
        '
        Me.Nmea2000DeviceColumn.DataPropertyName = StringTable.Strings2.GetString(16828)
        Me.Nmea2000DeviceColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Nmea2000DeviceColumn.HeaderText = StringTable.Strings2.GetString(16860)
        Me.Nmea2000DeviceColumn.Items.AddRange(New Object() {"", StringTable.Strings2.GetString(16880)})
        Me.Nmea2000DeviceColumn.Name = StringTable.Strings2.GetString(16828)
        Me.Nmea2000DeviceColumn.ToolTipText = StringTable.Strings2.GetString(16894)
        Me.Nmea2000DeviceColumn.Width = 70
        '
        'StatusColumn
        '
        Me.StatusColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StatusColumn.DataPropertyName = StringTable.Strings2.GetString(16990)
        Me.StatusColumn.HeaderText = StringTable.Strings2.GetString(16990)
        Me.StatusColumn.Name = StringTable.Strings2.GetString(16990)
        Me.StatusColumn.ReadOnly = True
        Me.StatusColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = StringTable.Strings2.GetString(17006)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(595, 317)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = StringTable.Strings2.GetString(17026)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UdpGrid)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 6)
        Me.GroupBox2.Name = StringTable.Strings2.GetString(13306)
        Me.GroupBox2.Size = New System.Drawing.Size(550, 294)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.Strings2.GetString(17070)
        '
        'UdpGrid
        '
        Me.UdpGrid.AllowUserToAddRows = False
        Me.UdpGrid.AllowUserToDeleteRows = False
        Me.UdpGrid.AutoGenerateColumns = False
        Me.UdpGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UdpGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TagColumn, Me.IpAddressColumn, Me.LocalPortColumn, Me.RemotePortColumn, Me.TtlColumn})
        Me.UdpGrid.DataSource = Me.BindingSource1
        Me.UdpGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UdpGrid.Location = New System.Drawing.Point(3, 17)
        Me.UdpGrid.Name = StringTable.Strings2.GetString(17108)
        Me.UdpGrid.Size = New System.Drawing.Size(544, 274)
        Me.UdpGrid.TabIndex = 0
        '
        'TagColumn
        '
        Me.TagColumn.DataPropertyName = StringTable.Strings2.GetString(17124)
        Me.TagColumn.FillWeight = 50.0!
        Me.TagColumn.HeaderText = StringTable.Strings2.GetString(17124)
        Me.TagColumn.Name = StringTable.Strings2.GetString(17134)
        Me.TagColumn.ReadOnly = True
        Me.TagColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TagColumn.Width = 60
        '
        'IpAddressColumn
        '
        Me.IpAddressColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IpAddressColumn.DataPropertyName = StringTable.Strings2.GetString(17194)
        Me.IpAddressColumn.FillWeight = 50.0!
        Me.IpAddressColumn.HeaderText = StringTable.Strings2.GetString(17220)
        Me.IpAddressColumn.MinimumWidth = 50
        Me.IpAddressColumn.Name = StringTable.Strings2.GetString(17258)
        Me.IpAddressColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LocalPortColumn
        '
        Me.LocalPortColumn.DataPropertyName = StringTable.Strings2.GetString(17334)
        Me.LocalPortColumn.FillWeight = 50.0!
        Me.LocalPortColumn.HeaderText = StringTable.Strings2.GetString(17360)
        Me.LocalPortColumn.Name = StringTable.Strings2.GetString(17384)
        Me.LocalPortColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LocalPortColumn.Width = 90
        '
        'RemotePortColumn
        '
        Me.RemotePortColumn.DataPropertyName = StringTable.Strings2.GetString(17460)
        Me.RemotePortColumn.FillWeight = 50.0!
        Me.RemotePortColumn.HeaderText = StringTable.Strings2.GetString(17488)
        Me.RemotePortColumn.Name = StringTable.Strings2.GetString(17514)
        Me.RemotePortColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RemotePortColumn.Width = 90
        '
        'TtlColumn
        '
        Me.TtlColumn.DataPropertyName = StringTable.Strings2.GetString(17592)
        Me.TtlColumn.HeaderText = StringTable.Strings2.GetString(17606)
        Me.TtlColumn.Name = StringTable.Strings2.GetString(17592)
        Me.TtlColumn.ToolTipText = StringTable.Strings2.GetString(17630)
        Me.TtlColumn.Width = 80
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = StringTable.Strings2.GetString(17746)
        Me.BindingSource1.DataSource = Me.DsSettings1
        '
        'DsSettings1
        '
        Me.DsSettings1.DataSetName = StringTable.Strings2.GetString(17776)
        Me.DsSettings1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = StringTable.Strings2.GetString(17800)
        Me.BindingSource2.DataSource = Me.DsSettings1
        '
        'DsSettings2
        '
        Me.DsSettings2.DataSetName = StringTable.Strings2.GetString(17776)
        Me.DsSettings2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = StringTable.Strings2.GetString(17746)
        Me.BindingSource3.DataSource = Me.DsSettings2
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = StringTable.Strings2.GetString(17746)
        Me.BindingSource4.DataSource = Me.DsSettings1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 373)
        Me.Label1.Name = StringTable.Strings2.GetString(1992)
        Me.Label1.Size = New System.Drawing.Size(427, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = StringTable.Strings2.GetString(17838)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 392)
        Me.Label2.Name = StringTable.Strings2.GetString(1954)
        Me.Label2.Size = New System.Drawing.Size(306, 15)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = StringTable.Strings2.GetString(17988)
        '
        'BaseCommSettings
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OkButton)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font(StringTable.Strings2.GetString(6550), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = StringTable.Strings2.GetString(18100)
        Me.Size = New System.Drawing.Size(650, 432)
        Me.Text = StringTable.Strings2.GetString(10390)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CommSettingsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.UdpGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSettings1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSettings2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
