Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents tabSatellites As System.Windows.Forms.TabControl
    Friend WithEvents tabSatGPS As System.Windows.Forms.TabPage
    Friend WithEvents tabSatWAAS As System.Windows.Forms.TabPage
    Friend WithEvents chkWAAS As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbNavigate As System.Windows.Forms.RadioButton
    Friend WithEvents rbAuto As System.Windows.Forms.RadioButton
    Friend WithEvents rbNormal As System.Windows.Forms.RadioButton
    Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
    Friend WithEvents tbBearing As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbSteer As System.Windows.Forms.TextBox
    Friend WithEvents tbXTE As System.Windows.Forms.TextBox
    Friend WithEvents tbDist As System.Windows.Forms.TextBox
    Friend WithEvents lblSteer As System.Windows.Forms.Label
    Friend WithEvents lblXTE As System.Windows.Forms.Label
    Friend WithEvents gbSentences As System.Windows.Forms.GroupBox
    Friend WithEvents chkXTE As System.Windows.Forms.CheckBox
    Friend WithEvents chkGSA As System.Windows.Forms.CheckBox
    Friend WithEvents chkGGA As System.Windows.Forms.CheckBox
    Friend WithEvents chkZDA As System.Windows.Forms.CheckBox
    Friend WithEvents chkVTG As System.Windows.Forms.CheckBox
    Friend WithEvents chkRMC As System.Windows.Forms.CheckBox
    Friend WithEvents chkGLL As System.Windows.Forms.CheckBox
    Friend WithEvents chkDTM As System.Windows.Forms.CheckBox
    Friend WithEvents chkRMB As System.Windows.Forms.CheckBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmbGLLmode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRMBmode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbXTEmode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVTGmode As System.Windows.Forms.ComboBox
End Class
