Partial Public Class AIS_Base_Station
    Inherits TD.SandDock.UserTabbedDocument

    Private _generalSettingsRow As dsSettings.dtGeneralSettingsRow

#Region "Context menu"

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

#End Region

End Class
