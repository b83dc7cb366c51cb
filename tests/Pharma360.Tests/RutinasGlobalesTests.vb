' Reglas de Module_rutinasGlobalesPharma360 de las que dependen los procesos: el texto de error que
' ve el usuario, la alerta de errores SQL que no relanza y el hash con que se guardan las claves.
Public Class RutinasGlobalesTests

    <Fact>
    Public Sub LeeExcepcionMuestraLaCausaDeLasExcepcionesInternas()
        Dim causa As New Pharma360.Module_rutinasGlobalesPharma360.BusinessP360Exception(2627, "Clave duplicada en T_ITEMS", "SP_GrabaItems")
        Dim ex As New Exception("Ha ocurrido un error en conexión a plataforma: ", New Exception("Error al grabar", causa))
        Dim texto As String = Pharma360.LeeExcepcion(ex)
        Assert.Equal("Ha ocurrido un error en conexión a plataforma: " & vbCrLf & "Error al grabar" & vbCrLf & "Clave duplicada en T_ITEMS", texto)
        Assert.Equal("2627", causa.errorP360Code)
    End Sub

    <Fact>
    Public Sub LaAlertaDeErrorSqlNoRelanzaLaExcepcion()
        ' El cuadro de mensaje es modal: se cierra solo para que la prueba siga.
        Dim ex As Exception = Nothing
        Dim cerrados = CerrarVentanasDurante(Sub() ex = Record.Exception(Sub() Pharma360.gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Nothing, "547", "Conflicto con la restricción FOREIGN KEY", "SP_EliminaBrick")))
        Assert.Null(ex)
        Assert.True(cerrados > 0, "no se mostró el mensaje de error")
    End Sub

    <Fact>
    Public Sub LaClaveSeGuardaComoHashSha512Hexadecimal()
        Assert.Equal("DDAF35A193617ABACC417349AE20413112E6FA4E89A97EA20A9EEEE64B55D39A2192992A274FC1A836BA3C23A3FEEBBD454D4423643CE80E2A9AC94FA54CA49F",
                     Pharma360.GenerateSHA512String("abc"))
    End Sub

    <Fact>
    Public Sub LosPeriodosDeCargaSeProcesanEnOrdenCronologico()
        Dim periodos = Pharma360.ParsearYOrdenarPeriodosDesdeTextoGlobal("Marzo-2024, Enero-2024, 11-2023")
        Assert.Equal({"11-2023", "Enero-2024", "Marzo-2024"}, periodos.Select(Function(p) p.Original).ToArray())
        Assert.Equal("Noviembre", periodos(0).NombreMesDataProcesamiento)
    End Sub

End Class
