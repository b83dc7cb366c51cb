Partial Class DS_panel_medico
    Partial Class T_PANEL_MEDICODataTable

    End Class

End Class
