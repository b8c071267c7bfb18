Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

#Region " Windows Form Designer generated code "

    Friend WithEvents rbUTCTweaked As System.Windows.Forms.RadioButton
    Friend WithEvents rbUTCReal As System.Windows.Forms.RadioButton
    Friend WithEvents chkApplyROTtoVDO As System.Windows.Forms.CheckBox
#End Region

End Class
