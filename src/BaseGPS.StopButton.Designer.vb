Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnStop As System.Windows.Forms.Button
End Class
