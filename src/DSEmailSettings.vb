Partial Class DSEmailSettings
    Partial Class EmailSettingsDataTable

    End Class

End Class
