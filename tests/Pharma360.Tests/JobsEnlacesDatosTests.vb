Imports System.Windows.Forms

' Pantallas cuyos enlaces de datos (BindingSource) se rompen bajo Mono: la grilla de ítems del plan de exclusión
' (maestro-detalle), la grilla de la ventana de validación integral (QA) y "Agregar" en el formulario enlazado de
' colaboradores; por la propia pantalla, con el administrador conectado, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsEnlacesDatosTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    Private Shared Function Valores(v As DevExpress.XtraGrid.Views.Grid.GridView, columna As String) As List(Of String)
        Return Enumerable.Range(0, v.RowCount).Select(Function(h) Convert.ToString(v.GetRowCellValue(h, columna))).ToList()
    End Function

    ' Planes de exclusión: la grilla de ítems muestra los del plan elegido; dos ítems agregados con "Add new" y escritos
    ' en ella se graban, el último aún en su fila al grabar.
    <Fact>
    Public Sub PlanExclusion_GrabaDosItemsEscritosEnSuGrilla()
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION) VALUES (@p0, 'V', 'Plan')", n)
        Using f As New Pharma360.frmAdministracionPlanExclusion()
            Responder(Sub() f.Show())
            Dim planes = f.GridViewControlPlanesExclusion
            planes.FocusedRowHandle = Valores(planes, "COD_EXCLUSION").IndexOf(n.ToString())
            Dim v = f.DataGridView_planescomerciales_tabla
            f.ToolStripButton50.PerformClick()
            v.SetRowCellValue(v.FocusedRowHandle, "ITEM_COD", "IA" & n)
            v.SetRowCellValue(v.FocusedRowHandle, "MOTIVO", "Motivo " & n)
            Dim valida As Boolean
            Responder(Sub() valida = v.UpdateCurrentRow())
            Assert.True(valida)
            ' El segundo se escribe en las celdas y se graba sin dejar su fila.
            f.ToolStripButton50.PerformClick()
            f.ActiveControl = v.GridControl
            For Each celda In {({"ITEM_COD", "IB" & n}), ({"MOTIVO", "Motivo " & n})}
                v.FocusedColumn = v.Columns(celda(0))
                v.ShowEditor()
                v.ActiveEditor.Text = celda(1)
            Next
            Responder(Sub() f.btngrabarDetallePlanExclusion.PerformClick())
        End Using
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_PLANEXCLUSION_ITEMS_DET WHERE COD_EXCLUSION = @p0 AND MOTIVO = @p1", n, "Motivo " & n)))
    End Sub

    ' Validación integral (ventana principal): la grilla de la ventana QA lista al cliente sin población.
    <Fact>
    Public Sub ValidacionIntegral_LaGrillaQAListaAlClienteSinPoblacion()
        Dim cli = "Q" & n
        Ejecutar("INSERT INTO dbo.T_CLIDISTRIB (COD_CLIDISTRIB, CODIGO, NOMBRE, TIPO, COD_NEGOCIO, POBL_COD, DISTRIBUIDOR) VALUES (@p0, @p0, 'CLI', 'F', 1, 'NOEXISTE', 'D' + @p0)", cli)
        Try
            MostrarPagina(principal.Ventana.btnValidacionintegral)
            principal.Ventana.chk_sincronizacion.Checked = False
            Responder(Sub() principal.Ventana.btnValidacionintegral.PerformClick())
            Dim qa = Application.OpenForms.Cast(Of Form)().OfType(Of Pharma360.frmValidaConsistenciaIntegralInformacion)().Single()
            Assert.Contains(cli, Valores(qa.GridView_ValidacionIntegralInformacion, "valor_descriptivo"))
            qa.Close()
        Finally
            Ejecutar("DELETE FROM dbo.T_CLIDISTRIB WHERE COD_CLIDISTRIB = @p0", cli)
        End Try
    End Sub

    ' Estructura comercial equipos: "Agregar" deja los campos en el colaborador nuevo, que se graba como fila nueva
    ' sin tocar al colaborador mostrado antes.
    <Fact>
    Public Sub Colaboradores_AgregarGrabaUnaFilaNuevaSinTocarLaMostrada()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, CODIGO, NOMBRE, COD_TIPO) VALUES (@p0, @p0, @p1, 'Antes', 1)", n, "K" & n)
        Dim p = principal.Ventana
        MostrarPagina(p.NOMBRETextEdit)
        Responder(Sub() p.TextBox_buscaCodigoAPM.Text = "K" & n)
        Assert.Equal("Antes", p.NOMBRETextEdit.Text)
        p.ToolStripButton78.PerformClick()
        Assert.Equal("", p.NOMBRETextEdit.Text)
        ' El usuario escribe en cada campo y pasa al siguiente.
        For Each campo In New Dictionary(Of Control, String) From {{p.COD_COLABSpinEdit, CStr(n + 1)}, {p.T_C_COD_COLABSpinEdit, CStr(n + 1)}, {p.CODIGOTextEdit, "L" & n}, {p.NOMBRETextEdit, "Nuevo"}}
            p.ActiveControl = campo.Key
            campo.Key.Text = campo.Value
        Next
        p.ActiveControl = p.TextBox_buscaNombreAPM
        Responder(Sub() p.btnGrabarColaboradores.PerformClick())
        Assert.Equal("Nuevo", CStr(Ejecutar("SELECT NOMBRE FROM dbo.T_COLABORADOR WHERE COD_COLAB = @p0 AND CODIGO = @p1", n + 1, "L" & n)))
        Assert.Equal("Antes", CStr(Ejecutar("SELECT NOMBRE FROM dbo.T_COLABORADOR WHERE COD_COLAB = @p0 AND CODIGO = @p1", n, "K" & n)))
    End Sub

End Class
