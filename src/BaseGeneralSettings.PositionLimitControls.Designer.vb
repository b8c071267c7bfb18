Partial Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tcGeneralSettings As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents udInitRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbInitLonPos As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbInitLatPos As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents udCCMaxRudder As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents udCCMaxVelocity As System.Windows.Forms.NumericUpDown
    Friend WithEvents udCCMaxAltitude As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents grpSave As System.Windows.Forms.GroupBox
    Friend WithEvents rbSaveAlways As System.Windows.Forms.RadioButton
    Friend WithEvents rbSaveNever As System.Windows.Forms.RadioButton
    Friend WithEvents rbSaveAsk As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbVersion230 As System.Windows.Forms.RadioButton
    Friend WithEvents rbVersion220 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents tbAltOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents tblonOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbLatOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbEW As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbNS As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
