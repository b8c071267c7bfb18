Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents DtUDPaddressTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSettings As dsSettings
    Friend WithEvents DtUDPsettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSettings1 As dsSettings
    Friend WithEvents DtUDPsettingsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtUDPsettingsBindingSource2 As System.Windows.Forms.BindingSource

End Class
