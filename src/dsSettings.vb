Partial Class dsSettings
    Partial Class dtGeneralSettingsDataTable

    End Class
End Class
