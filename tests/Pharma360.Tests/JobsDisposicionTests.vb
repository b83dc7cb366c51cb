Imports System.Windows.Forms

' Controles que el usuario alcanza con el ratón como los dispone DevExpress: visibles y sin otro control encima.
<Collection("VariablesGlobalesP360")>
Public Class JobsDisposicionTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        EntrarComoAdministrador()
    End Sub

    ' Información Procesos: el clic en el centro del botón de refrescar llega al botón (su etiqueta, en Tahoma, no lo cubre).
    <Fact>
    Public Sub InformacionProcesos_ElBotonRefrescarRecibeElClic()
        Dim b = principal.Ventana.btnRefrescarInformacionProcesos
        MostrarPagina(b)
        Assert.Same(b, b.Parent.GetChildAtPoint(New Drawing.Point(b.Left + b.Width \ 2, b.Top + b.Height \ 2)))
    End Sub

    ' Ciclos del fichero: los botones del grupo de la cinta se ven junto al primero, no en su desborde.
    <Fact>
    Public Sub CiclosFichero_LaCintaMuestraTodosLosBotonesDelGrupo()
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            Application.DoEvents()
            Dim items = TodosLosControles(f.RibbonControl1).OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)()).ToList()
            For Each texto In {"Crear nuevo ciclo", "Grabar información"}
                Assert.Equal(ToolStripItemPlacement.Main, items.Single(Function(i) i.Text = texto).Placement)
            Next
        End Using
    End Sub
End Class
