Partial Class DS_V_INTERFASE_REGION
    Partial Class V_INTERFASE_POBLACIONDataTable
    End Class
End Class
