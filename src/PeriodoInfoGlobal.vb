''' <summary>
''' Un período de procesamiento "Mes-Anio" ya interpretado (ver CrearPeriodoInfoGlobal).
''' </summary>
Public Class PeriodoInfoGlobal
    Public Property Original As String
    Public Property AnioDataProcesamiento As Integer
    Public Property MesDataProcesamiento As Integer
    Public Property NombreMesDataProcesamiento As String
End Class
