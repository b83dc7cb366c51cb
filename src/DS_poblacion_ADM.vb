Partial Class DS_poblacion_ADM
End Class
