Imports System.Windows.Forms

' Editores y celdas de las pantallas tal como los usa la mano: el motivo de anulación de un pedido se elige con un clic
' en su lista y el primer ítem grabado de un plan de exclusión queda como una sola fila de su grilla; con el
' administrador conectado, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsCeldasEditoresTests

    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New()
        ConectarAdministrador(conectado)
    End Sub

    ' Anular un pedido: un clic en el motivo abre su lista con los motivos de anulación.
    <Fact>
    Public Sub MotivoAnulacion_UnClicAbreLaListaDeMotivos()
        Ejecutar("INSERT INTO mobile.T_CATALOGOS_MOBILE (Catalog_type_code, Catalog_type, Catalog_name) VALUES (@p0, 'ANULACION', @p1)", Pharma360.vg_catalogTypeCodeMotivosAnulacionPedido, "Motivo " & n)
        Using f As New Pharma360.frmMotivosAnulacionDevolucion("anulado")
            f.Show()
            Application.DoEvents()
            Dim motivo = f.LookUpEditMotivo
            Llamar(motivo, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, motivo.Width - 8, motivo.Height \ 2, 0))
            Assert.True(motivo.DroppedDown, "la lista de motivos no se abrió")
            Assert.Contains("Motivo " & n, motivo.Items.Cast(Of Object)().Select(Function(c) motivo.GetItemText(c)))
            motivo.DroppedDown = False
        End Using
    End Sub

    ' Planes de exclusión: el primer ítem de un plan, grabado, es la única fila de la grilla de ítems (sin fila en blanco).
    <Fact>
    Public Sub PlanExclusion_ElPrimerItemGrabadoNoDejaFilaEnBlanco()
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION) VALUES (@p0, 'V', 'Plan')", n)
        Using f As New Pharma360.frmAdministracionPlanExclusion()
            Responder(Sub() f.Show())
            Dim planes = f.GridViewControlPlanesExclusion
            planes.FocusedRowHandle = Enumerable.Range(0, planes.RowCount).First(Function(h) CInt(planes.GetRowCellValue(h, "COD_EXCLUSION")) = n)
            Dim v = f.DataGridView_planescomerciales_tabla
            f.ToolStripButton50.PerformClick()
            v.SetRowCellValue(v.FocusedRowHandle, "ITEM_COD", "IA" & n)
            v.SetRowCellValue(v.FocusedRowHandle, "MOTIVO", "Motivo " & n)
            Responder(Sub() v.UpdateCurrentRow())
            Responder(Sub() f.btngrabarDetallePlanExclusion.PerformClick())
            Application.DoEvents()
            Assert.Equal(1, f.GridControlControlPlanesExclusionItemsaExcluir.Controls.OfType(Of DataGridView)().Single().Rows.Count)
        End Using
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_PLANEXCLUSION_ITEMS_DET WHERE COD_EXCLUSION = @p0", n)))
    End Sub

End Class
