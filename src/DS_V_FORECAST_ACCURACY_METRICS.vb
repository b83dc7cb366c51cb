Partial Public Class DS_V_FORECAST_ACCURACY_METRICS

End Class
