Partial Class DS_V_ITEMS

    Partial Class V_ITEMSDataTable

    End Class

End Class
