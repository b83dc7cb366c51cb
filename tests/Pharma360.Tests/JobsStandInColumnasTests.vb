Imports System.Reflection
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

    ' Funciones de la fuerza de ventas (Settings): "Tabla Pagos" y "Empresa", que el diseño oculta, se muestran con el
    ' selector de columnas del menú de la cabecera; la función se escribe completa y se graba.
    <Fact>
    Public Sub FuncionesFFVV_LasColumnasOcultasSeMuestranYLaFuncionSeGraba()
        Using f = Abrir(New Pharma360.frmAdministracionFuncionesFFVV(), aceptarDialogos:=True)
            Dim v = f.GridViewFuncionesFuerzaVentas, grilla = Celdas(f.GridControlFuncionesFuerzaVentas)
            Dim menu As DevExpress.Utils.Menu.DXPopupMenu = Nothing
            AddHandler v.PopupMenuShowing, Sub(s, e) menu = e.Menu
            Dim cabecera = grilla.GetCellDisplayRectangle(0, -1, False)
            For Each clic In {"MouseDown", "MouseUp"}
                Dim e As New MouseEventArgs(MouseButtons.Right, 1, cabecera.X + 5, cabecera.Y + 5, 0)
                grilla.GetType().GetMethod("On" & clic, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grilla, {e})
            Next
            menu.Items.Single(Function(i) i.Caption = "Column Chooser").PerformClick()
            Using selector = Application.OpenForms.OfType(Of Form)().Single(Function(x) x.Text = "Customization")
                Dim lista = selector.Controls.OfType(Of CheckedListBox)().Single()
                For i = 0 To lista.Items.Count - 1
                    lista.SetItemChecked(i, True)
                Next
            End Using
            Responder(Sub() f.btnCrearFuncionesFFVV.PerformClick())
            Escribir(v, "COD_FUNCION", CStr(n))
            Escribir(v, "FUNC_ABREV", "F" & n Mod 100)
            Escribir(v, "FUNCION", "Funcion " & n)
            Escribir(v, "DESCRIPCION", "Descripcion " & n)
            Escribir(v, "TABLAPAGOS", "TP" & n)
            Escribir(v, "COD_EMPRESA", "E" & n)
            Dim vistos = Responder(Sub() f.btnGrabarFuncionesFFVV.PerformClick())
            Assert.True(1 = CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_FUNCION WHERE COD_FUNCION = @p0 AND TABLAPAGOS = @p1 AND COD_EMPRESA = @p2", n, "TP" & n, "E" & n)), String.Join(" | ", vistos))
        End Using
    End Sub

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

    ' Packs y combos (Settings): la columna calculada "Validación peso" (ToDecimal([CANTIDAD]) * ToDecimal([PESO])) de un
    ' componente con cantidad 2 y peso 60 % muestra 120,00 % (en la cultura de la prueba).
    <Fact>
    Public Sub PacksyCombos_LaValidacionDePesoMultiplicaCantidadPorPeso()
        Ejecutar("INSERT INTO dbo.T_DETALLE_COMBOSYPACKS (ITEM_ID_COMBO, ITEM_ID, CANTIDAD, PESO) VALUES (@p0, @p1, 2, 0.6)", "PK" & n, "CP" & n)
        MostrarPagina(principal.Ventana.btnConfiguracionCombos)
        Dim vistos = Responder(Sub() principal.Ventana.btnConfiguracionCombos.PerformClick())
        Using f = Application.OpenForms.OfType(Of Pharma360.frmPacksyCombos)().Single()
            Dim grilla = Celdas(f.T_POBLACIONXREPRESXVISITAGridControl)
            Dim fila = grilla.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Equals(r.Cells("colITEM_ID_COMBO").Value, "PK" & n))
            Dim texto = CStr(fila.Cells("colPESOValidacion").FormattedValue)
            Assert.True(1.2D.ToString("p2") = texto, texto & " | " & String.Join(" | ", vistos))
        End Using
    End Sub

End Class
