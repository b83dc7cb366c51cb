Partial Class DS_T_CAMPANAS_PANELMEDICO
    Partial Class T_CAMPANAS_PANELMEDICODataTable

    End Class

End Class
