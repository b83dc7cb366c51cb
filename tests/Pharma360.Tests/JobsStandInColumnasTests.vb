Imports System.Windows.Forms

' Trabajos de las pantallas que se apoyan en las columnas de las grillas del sustituto de DevExpress (columnas ocultas
' que el usuario muestra con el selector de columnas, columnas calculadas de las tarjetas), hechos como el usuario con el
' administrador conectado, contra el sustituto de SQL Server, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsStandInColumnasTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    ' La grilla que el usuario ve dentro del control de DevExpress.
    Private Shared Function Celdas(g As DevExpress.XtraGrid.GridControl) As DataGridView
        Return g.Controls.OfType(Of DataGridView)().Single()
    End Function

    ' Pesos del modelo 3 (Incentivos): con la lista vacía, la tarjeta nueva de "Add new" se pinta con sus columnas
    ' calculadas sin pedir nada antes de escribirse, y escrita se graba.
    <Fact>
    Public Sub PesosModelo3_LaTarjetaNuevaSePintaYSeGraba()
        Dim p = principal.Ventana, v = p.LayoutViewTablaPesoPagosModACR, grilla = Celdas(p.GridControlTablaPesoPagosModACR)
        MostrarPagina(p.GridControlTablaPesoPagosModACR)
        Dim vistos = Responder(Sub() p.ToolStripButton178.PerformClick())
        Using imagen As New Drawing.Bitmap(grilla.Width, grilla.Height)
            grilla.DrawToBitmap(imagen, grilla.ClientRectangle)
        End Using
        For Each campo In {"cod_versionpagos", "cod_tablapagos", "baseFijaIncentivos", "pesoPorcentual_Ventas", "SubPesoPorcentualSede_Ventas", "SubPesoPorcentualGira_Ventas"}
            v.SetFocusedRowCellValue(campo, If(campo.StartsWith("cod_"), n, 1))
        Next
        vistos.AddRange(Responder(Sub() p.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.PerformClick()))
        Assert.True(1 = CInt(Ejecutar("SELECT COUNT(*) FROM incentivosModAcr.T_PESO_PRODUCTOS_MODACR WHERE cod_versionpagos = @p0 AND cod_tablapagos = @p0", n)), String.Join(" | ", vistos))
    End Sub

End Class
