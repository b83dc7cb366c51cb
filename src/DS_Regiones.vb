Partial Class DS_Regiones
End Class
