Partial Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

End Class
