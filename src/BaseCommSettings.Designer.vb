Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

	Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents chkHandShakingRTS As System.Windows.Forms.CheckBox
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents btnReload As System.Windows.Forms.Button
	Friend WithEvents dgvCommSettings As System.Windows.Forms.DataGridView
	Friend WithEvents PortName As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents BaudRate As System.Windows.Forms.DataGridViewComboBoxColumn
	Friend WithEvents DataBits As System.Windows.Forms.DataGridViewComboBoxColumn
	Friend WithEvents Parity As System.Windows.Forms.DataGridViewComboBoxColumn
	Friend WithEvents StopBits As System.Windows.Forms.DataGridViewComboBoxColumn
	Friend WithEvents NMEA2000Device As System.Windows.Forms.DataGridViewComboBoxColumn
	Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents dgvUDP As System.Windows.Forms.DataGridView
	Friend WithEvents TagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents TbIPaddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents TbLocalPortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents TbRemotePortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbTTL As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents UdpSettingsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents SettingsData As FenteNix.dsSettings
    Private WithEvents UdpAddressBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents SecondSettingsData As FenteNix.dsSettings
    Private WithEvents UdpSettingsBindingSource1 As System.Windows.Forms.BindingSource
    Private WithEvents UdpSettingsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
