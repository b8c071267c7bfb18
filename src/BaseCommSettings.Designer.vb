Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
