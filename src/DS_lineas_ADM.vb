Partial Public Class DS_lineas_ADM
    Partial Public Class T_LINEASDataTable

    End Class

End Class
