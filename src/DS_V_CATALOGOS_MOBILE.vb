Partial Class DS_V_CATALOGOS_MOBILE

    Partial Public Class V_CATALOGOS_MOBILEDataTable

    End Class

End Class
