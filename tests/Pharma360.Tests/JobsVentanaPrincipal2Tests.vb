Imports System.Reflection
Imports System.Windows.Forms

' Procesos de la ventana principal (frmPharma360, partes 14 en adelante) y de las pantallas de pedidos, forecast
' accuracy, centro de reportes y plantillas de cubos, ejecutados por su propio código como los une el programa,
' con el administrador conectado, contra el sustituto de SQL Server, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsVentanaPrincipal2Tests
    Implements IClassFixture(Of VentanaPrincipal)

    ' Una sola ventana principal para toda la clase (crearla es pesado): se crea al primer uso, con el
    ' administrador ya conectado, y se cierra al terminar la clase.
    Public Class VentanaPrincipal
        Implements IDisposable
        Private _ventana As Pharma360.frmPharma360
        Public ReadOnly Property Ventana As Pharma360.frmPharma360
            Get
                If _ventana Is Nothing Then
                    _ventana = New Pharma360.frmPharma360()
                    _ventana.Show()
                    Application.DoEvents()
                    Pharma360.cerrarP360WaitForm()
                End If
                Return _ventana
            End Get
        End Property
        Public Sub Dispose() Implements IDisposable.Dispose
            If _ventana IsNot Nothing Then _ventana.Dispose()
        End Sub
    End Class

    Private ReadOnly principal As VentanaPrincipal

    Friend ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    ' Abre la pantalla (Show) sin responder a sus cuadros: donde se esperan, la prueba la abre dentro de Responder y los cuenta.
    Private Shared Function Abrir(Of T As Form)(f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function TextoDocumento(reporte As DevExpress.XtraReports.UI.XtraReport) As String
        Dim doc = CType(reporte.PrintingSystem.Document, DevExpress.XtraPrinting.PlainDocument)
        Return String.Join(vbLf, doc.Blocks.Select(Function(b) b.Text & String.Join(" ", b.Rows.SelectMany(Function(r) r.Select(Function(c) Convert.ToString(c))))))
    End Function

#Region "Ventana principal"
    Private ReadOnly Property P As Pharma360.frmPharma360
        Get
            Return principal.Ventana
        End Get
    End Property

    ' Fila nueva en la grilla como la escribe el usuario.
    Private Shared Sub FilaNueva(v As DevExpress.XtraGrid.Views.Grid.GridView, ParamArray valores As Object())
        MostrarPagina(v.GridControl)
        v.AddNewRow()
        Dim h = v.FocusedRowHandle
        For i = 0 To valores.Length - 1 Step 2
            v.SetRowCellValue(h, CStr(valores(i)), valores(i + 1))
        Next
        Assert.True(v.UpdateCurrentRow())
    End Sub

    ' Acerca de: el derecho de autor de la barra de estado abre la ventana con el producto y su versión.
    <Fact>
    Public Sub AcercaDe_SeAbreDesdeLaBarraDeEstado()
        Dim vistos = Responder(Sub() P.BarStaticItem4.PerformClick(), DialogResult.OK, Sub(f) Assert.Contains("Versión " & Pharma360.My.Application.Info.Version.ToString(), CType(f, Pharma360.frmAbout).LabelControlVersion.Text))
        Assert.Equal({"Acerca de Pharma360°: "}, vistos)
    End Sub

    ' Clientes/Farmacias: el cliente nuevo de la grilla (tipo y usuario puestos al crearlo) se graba en T_CLIDISTRIB.
    <Fact>
    Public Sub Clientes_GrabaElClienteNuevoConTipoYUsuario()
        Responder(Sub() P.ButtonRefresh_ClientesDistribuidores.PerformClick())
        FilaNueva(P.GridViewGestionClientesListado, "COD_CLIDISTRIB", "CL" & n, "CODIGO", "C" & n, "NOMBRE", "Farmacia " & n, "COD_NEGOCIO", 1)
        Responder(Sub() P.btnGrabarClientesDistribuidores.PerformClick())
        Assert.Equal("Farmacia " & n, CStr(Ejecutar("SELECT NOMBRE FROM dbo.T_CLIDISTRIB WHERE COD_CLIDISTRIB = @p0", "CL" & n)))
        Assert.Equal("C", CStr(Ejecutar("SELECT TIPO FROM dbo.T_CLIDISTRIB WHERE COD_CLIDISTRIB = @p0", "CL" & n)))
    End Sub

    ' Parámetros generales: el parámetro escrito en la grilla se graba en T_PARAMETROS al confirmar.
    <Fact>
    Public Sub Parametros_GrabaElParametroDeLaGrilla()
        Dim v = CType(P.GridControl_ConfiguracionParametros.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        FilaNueva(v, "parametro", "PRUEBA_" & n, "valor", "V" & n, "EditableInterfase", True)
        Responder(Sub() P.btnGrabarParametrosGeneralesSistema.PerformClick())
        Assert.Equal("V" & n, CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = @p0", "PRUEBA_" & n)))
    End Sub

    ' Panel médico: el médico nuevo se graba dentro del plazo del mes; pasado el día máximo se rechaza sin grabar.
    <Fact>
    Public Sub PanelMedico_GrabaElMedicoSoloDentroDelPlazoDelMes()
        Responder(Sub() P.btnRefreshPanelMedico.PerformClick())
        Dim diaMaximo = Pharma360.vg_dia_maximo_cambio
        Try
            Pharma360.vg_dia_maximo_cambio = Pharma360.vg_day
            FilaNueva(P.GridView_PanelMedico, "cod_medico_auditoria", "MA" & n, "cod_medico_fichero", "MF" & n, "nombre_medico", "Dra. " & n)
            Responder(Sub() P.btnGrabarPanelMedico.PerformClick())
            Assert.Equal("Dra. " & n, CStr(Ejecutar("SELECT nombre_medico FROM dbo.T_PANEL_MEDICO WHERE cod_medico_auditoria = @p0", "MA" & n)))
            Pharma360.vg_dia_maximo_cambio = Pharma360.vg_day - 1
            FilaNueva(P.GridView_PanelMedico, "cod_medico_auditoria", "MB" & n, "cod_medico_fichero", "MG" & n, "nombre_medico", "Dr. " & n)
            Dim vistos = Responder(Sub() P.btnGrabarPanelMedico.PerformClick())
            Assert.Contains(vistos, Function(t) t.Contains("Periodo fecha excedido"))
        Finally
            Pharma360.vg_dia_maximo_cambio = diaMaximo
            P.DS_panel_medico.RejectChanges()
        End Try
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_PANEL_MEDICO WHERE cod_medico_auditoria = @p0", "MB" & n)))
    End Sub

    ' Clientes x distribuidor: el interruptor muestra solo los códigos sin cliente (9999); el cliente asignado se graba.
    <Fact>
    Public Sub ClientesxDistribuidor_MuestraLosNoConfiguradosYGrabaElClienteAsignado()
        Ejecutar("INSERT INTO dbo.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR (COD_CANAL_DISTRIBUIDOR, COD_CLIDISTRIB, DISTRIBUIDOR) VALUES (@p0, '9999', 'D1')", "CD" & n)
        Ejecutar("INSERT INTO dbo.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR (COD_CANAL_DISTRIBUIDOR, COD_CLIDISTRIB, DISTRIBUIDOR) VALUES (@p0, @p1, 'D1')", "CE" & n, "K" & n)
        Dim sw = P.ToggleSwitchClientesxDistribuidor
        MostrarPagina(sw)
        If sw.IsOn Then Responder(Sub() sw.IsOn = False)
        Responder(Sub() sw.IsOn = True)
        Dim v = P.GridView10
        Assert.Equal(-1, Fila(v, "COD_CANAL_DISTRIBUIDOR", "CE" & n))
        Dim h = Fila(v, "COD_CANAL_DISTRIBUIDOR", "CD" & n)
        Assert.True(h >= 0, "el código sin configurar no se muestra")
        Assert.All(Enumerable.Range(0, v.RowCount), Sub(i) Assert.Equal("9999", CStr(v.GetRowCellValue(i, "COD_CLIDISTRIB"))))
        v.FocusedRowHandle = h
        v.SetRowCellValue(h, "COD_CLIDISTRIB", "K" & n)
        Assert.True(v.UpdateCurrentRow())
        Responder(Sub() P.btnGrabarClientesxDistribuidor.PerformClick())
        Assert.Equal("K" & n, CStr(Ejecutar("SELECT COD_CLIDISTRIB FROM dbo.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR WHERE COD_CANAL_DISTRIBUIDOR = @p0", "CD" & n)))
    End Sub

    ' Bloques territoriales: el brick nuevo de la grilla se graba en ddd.T_BRICK_DDD.
    <Fact>
    Public Sub BloquesTerritoriales_GrabaElBrickNuevo()
        Responder(Sub() P.btnRefreshBloquesTerritoriales.PerformClick())
        FilaNueva(P.GridView3, "cod_brick", "BR" & n, "brick", "Brick " & n, "ciudad", "Quito")
        Responder(Sub() P.btnBloquesTerritoriales.PerformClick())
        Assert.Equal("Brick " & n, CStr(Ejecutar("SELECT brick FROM ddd.T_BRICK_DDD WHERE cod_brick = @p0", "BR" & n)))
    End Sub

    ' Búsqueda de colaboradores: desde 4 letras del nombre la grilla trae solo los que lo contienen.
    <Fact>
    Public Sub Colaboradores_BuscaPorNombreDesdeCuatroLetras()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, CODIGO, NOMBRE) VALUES (@p0, @p1, @p2)", n, "K" & n, "Rep Zq" & n)
        Dim t = P.DS_Colaborador_ADMIN.T_COLABORADOR
        Responder(Sub() P.TextBox_buscaNombreAPM.Text = "Zq" & n)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(n, CInt(t.Rows(0)("COD_COLAB")))
    End Sub

    ' Plantillas del cubo de distribución preliminar del presupuesto: la disposición grabada con un nombre se recupera después de cambiarla.
    <Fact>
    Public Sub PlantillaCubo_GrabaYRecuperaLaDisposicionDelCubo()
        Dim uc = P.UserControlRecuperaryGrabarPlantillaCubosInformacion_PreliminarDistPlan
        MostrarPagina(uc)
        Responder(Sub() Llamar(uc, "OnLoad", EventArgs.Empty))
        Assert.Same(P.PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares, uc.v_pivotGridCubo)
        Dim campo = P.PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.Fields(0)
        campo.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        uc.TextEditNombrePlantilla.Text = "Plantilla " & n
        Responder(Sub() uc.SimpleButtonGrabarPlantilla.PerformClick())
        Dim cod = CInt(Ejecutar("SELECT COD_PLANTILLA FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE NOMBRE_PLANTILLA = @p0 AND CUBO = @p1", "Plantilla " & n, uc.v_pivotGridCuboNombreNegocio))
        campo.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        uc.LookUpEditPlantillas.EditValue = cod
        Responder(Sub() uc.SimpleButtonRecuperarPlantilla.PerformClick())
        Assert.Equal(DevExpress.XtraPivotGrid.PivotArea.FilterArea, P.PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.Fields(0).Area)
    End Sub

    ' Presupuesto y forecast: el usuario elige la versión del presupuesto y el año objetivo (2027).
    Private Function ElegirVersionYAnio() As List(Of String)
        Dim combo = P.cmb_versionPLANBaseSP_DistribuirPresupuesto
        MostrarPagina(combo)
        Responder(Sub() combo.SelectedIndex = combo.FindStringExact("VENTA DIRECTA"))
        Dim anios = P.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto
        If Not String.IsNullOrEmpty(anios.Text) Then Responder(Sub() anios.EditValue = "")
        Return Responder(Sub() anios.EditValue = "2027")
    End Function

    ' Ítem propio con venta 100 y auditoría 90 en marzo de 2027 y su presupuesto no distribuido de 110 unidades.
    Private Function ItemForecast() As String
        Dim item = "FI" & n
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRESENTACION_DDD, FORECAST_MODALIDAD) VALUES (@p0, @p0, @p1, 'D', @p2, 'forecast_InputandHistory')", item, "Item " & n, n)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, 2027, 'Marzo', @p1, 'K1', 'P1', 100, 1000)", #3/1/2027#, item)
        Ejecutar("INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, UNIDADES, VALORES) VALUES (2027, 'Marzo', @p0, 'B', @p1, 90, 0)", #3/1/2027#, n)
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, QTY_AJUSTADO, NUR, DISTRIBUIDO) VALUES ('VENTA DIRECTA', 2027, 'Marzo', @p0, @p1, 100, 110, 2, 0)", #3/1/2027#, item)
        Return item
    End Function

    ' Elegir versión y año objetivo: se trabaja con ese presupuesto y se carga su presupuesto no distribuido.
    <Fact>
    Public Sub Presupuesto_ElegirAnioCargaElPresupuestoNoDistribuido()
        Dim item = ItemForecast()
        Dim vistos = ElegirVersionYAnio()
        Assert.Contains(vistos, Function(t) t.Contains("versión de presupuesto VENTA DIRECTA del año 2027"))
        Assert.Equal(2027, Pharma360.vg_plan_anio_generado)
        Dim fila = P.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.Select("ITM_COD = '" & item & "'").Single()
        Assert.Equal(110D, CDec(fila("QTY_AJUSTADO")))
    End Sub

    ' Grabar versión de forecast accuracy: con el año objetivo elegido se genera la versión con el sugerido contra el sell in.
    <Fact>
    Public Sub ForecastAccuracy_GrabaLaVersionDelAnioObjetivo()
        Dim item = ItemForecast()
        ElegirVersionYAnio()
        MostrarPagina(P.TextBox_Forecast_Version)
        P.TextBox_Forecast_Version.Text = "V" & n
        Dim vistos = Responder(Sub() P.btnVersionGrabaForecast.Checked = Not P.btnVersionGrabaForecast.Checked)
        Assert.Contains(vistos, Function(t) t.Contains("'V" & n & "' se ha grabado"))
        Dim id = CInt(Ejecutar("SELECT forecast_id FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE descripcion LIKE @p0 AND forecast_vigente = 1", "V" & n & " |%"))
        Assert.Equal(110, CInt(Ejecutar("SELECT forecast_unidades_sugerido FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE forecast_id = @p0 AND item_id = @p1", id, item)))
        Assert.Equal(100, CInt(Ejecutar("SELECT forecast_unidades_sellin FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE forecast_id = @p0 AND item_id = @p1", id, item)))
    End Sub
#End Region

#Region "Ajustes de forecast accuracy"
    ' Forecast vigente propio (el del ítem de la prueba en 2027) generado como lo hace la ventana principal.
    Private Function ForecastVigente() As String
        Dim item = ItemForecast()
        Dim anios = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(999, anios, "anio", "2027")
        Pharma360.DB_ForecastAccuracyDataGenerationyCalculation("nuevo", 0, anios, "Método: IE", "V" & n, "detalle", True, 0.2D, "generador")
        Return item
    End Function

    ' Ajuste del forecast en la grilla: el ajustado se graba y se recalcula su diferencial contra el sell in.
    <Fact>
    Public Sub AjustesForecast_GrabaElAjusteYLoRecalcula()
        Dim item = ForecastVigente()
        Dim f As Pharma360.frmAjustesForecastAccuracy = Nothing
        Assert.Empty(Responder(Sub() f = Abrir(New Pharma360.frmAjustesForecastAccuracy())))
        Using f
            Dim v = f.GridViewForecastAccuracy
            MostrarPagina(f.GridControlForecastAccuracy)
            Dim h = Enumerable.Range(0, v.RowCount).Where(Function(i) CStr(v.GetRowCellValue(i, "item_id")) = item AndAlso CDate(v.GetRowCellValue(i, "fecha_ord")) = #3/1/2027#).DefaultIfEmpty(-1).First()
            Assert.True(h >= 0, "el ítem del forecast vigente no está en la grilla")
            v.FocusedRowHandle = h
            v.SetRowCellValue(h, "forecast_unidades_ajustado", 130)
            Assert.True(v.UpdateCurrentRow())
            Responder(Sub() f.BarButtonItemSaveData.PerformClick())
        End Using
        Dim id = CInt(Ejecutar("SELECT forecast_id FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE descripcion LIKE @p0", "V" & n & " |%"))
        Const metrica = "SELECT {0} FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE forecast_id = @p0 AND item_id = @p1 AND fecha_ord = @p2"
        Assert.Equal(130, CInt(Ejecutar(String.Format(metrica, "forecast_unidades_ajustado"), id, item, #3/1/2027#)))
        Assert.Equal(0.3D, CDec(Ejecutar(String.Format(metrica, "forecast_diferencial_del_ajustado"), id, item, #3/1/2027#)))
    End Sub

    ' Línea de negocio elegida cuyo código no es un número: se presentan sus ítems, sin error.
    <Fact>
    Public Sub AjustesForecast_LineaDeCodigoNoNumericoPresentaSusItems()
        Dim item = ForecastVigente()
        Dim lin = "L" & (n Mod 10000).ToString("0000")
        Dim seg = LineaConSegmento(lin)
        Ejecutar("UPDATE dbo.T_ITEMS SET COD_PRODUCTO = @p0 WHERE ITEM_ID = @p1", seg, item)
        Dim f As Pharma360.frmAjustesForecastAccuracy = Nothing
        Assert.Empty(Responder(Sub() f = Abrir(New Pharma360.frmAjustesForecastAccuracy())))
        Using f
            Dim boton = f.AccordionControlElementLineasNegocio.Elements.Single(Function(el) Equals(el.Tag, lin))
            Dim vistos = Responder(Sub() boton.PerformClick())
            Assert.DoesNotContain(vistos, Function(t) t.StartsWith(Pharma360.My.Resources.mensaje_errorEjecucionProceso))
            Assert.Equal({item}, f.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS.Select(Function(r) r.item_id).Distinct())
        End Using
    End Sub

    ' Ajustes por ítems elegidos: con una lista de más de 1024 caracteres el último ítem también se carga en ambas vistas.
    <Fact>
    Public Sub AjustesForecast_ListaLargaDeItemsCargaElUltimo()
        Dim item = ForecastVigente()
        Dim lista = String.Join(",", Enumerable.Range(1, 150).Select(Function(i) "X" & n & "_" & i)) & "," & item
        Dim v As New Pharma360.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable()
        Call New Pharma360.DS_V_FORECAST_ACCURACY_METRICSTableAdapters.V_FORECAST_ACCURACY_METRICSTableAdapter().FillBy_ItemIDs(v, lista)
        Dim t As New Pharma360.DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable()
        Call New Pharma360.DS_T_FORECAST_ACCURACY_METRICSTableAdapters.T_FORECAST_ACCURACY_METRICSTableAdapter().FillBy_ItemIDs(t, lista)
        Assert.NotEmpty(v.Select("item_id = '" & item & "'"))
        Assert.NotEmpty(t.Select("item_id = '" & item & "'"))
    End Sub

    ' Cierre de branches: solo los administradores del forecast (ADMINFC / SUPERADMIN) pueden cerrarlo; al resto se le niega.
    <Fact>
    Public Sub AjustesForecast_CierreDeBranchesSeNiegaAOtroUsuario()
        ForecastVigente()
        Dim f As Pharma360.frmAjustesForecastAccuracy = Nothing
        Assert.Empty(Responder(Sub() f = Abrir(New Pharma360.frmAjustesForecastAccuracy())))
        Using f
            Dim vistos = Responder(Sub() f.BarButtonItemCierreBranches.PerformClick())
            Assert.Contains(vistos, Function(t) t.Contains("Usuario no autorizado"))
        End Using
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_tipo = 'branch' AND descripcion LIKE @p0", "%" & n & "%")))
    End Sub
#End Region

#Region "Centro de reportes"
    ' Venta propia de la prueba: línea (LINEA lin), su segmento, el ítem, la población (región REGION pob, ciudad CIU pob) con
    ' un cliente y una venta de marzo de 2031, y el colaborador n (reporte<n>@localhost); devuelve el segmento.
    Friend Function VentaDeLinea(lin As String, item As String, pob As String) As Integer
        Dim seg = LineaConSegmento(lin)
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, 'ITEM ' + @p0, 'D', @p1)", item, seg)
        Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION, PAIS, REGION, PROV_COD, PROVINCIA, CIUDAD, DISTRITO) VALUES (@p0, 'POB ' + @p0, 'PAIS', 'REGION ' + @p0, 'PV', 'PROV', 'CIU ' + @p0, 'D')", pob)
        Ejecutar("INSERT INTO dbo.T_CLIDISTRIB (COD_CLIDISTRIB, CODIGO, NOMBRE, TIPO, COD_NEGOCIO, POBL_COD) VALUES (@p0, @p0, 'CLI ' + @p0, 'F', 1, @p1)", "C" & pob, pob)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, 2031, 'Marzo', @p1, @p2, @p3, 10, 100)", #3/1/2031#, item, "C" & pob, pob)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, email) VALUES (@p0, @p0, @p1, 1, @p2)", n, "Gerente " & n, "reporte" & n & "@localhost")
        Return seg
    End Function

    ' La línea lin (LINEA lin) con su segmento (SEG lin); devuelve el segmento.
    Friend Function LineaConSegmento(lin As String) As Integer
        Return CInt(Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, 'LINEA ' + @p0); INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO, COD_LINEA) VALUES (1, 0, 'SEG ' + @p0, @p0); SELECT CAST(SCOPE_IDENTITY() AS int)", lin))
    End Function

    ' El texto que muestra un control, con el de sus controles hijos.
    Private Shared Function Texto(c As Control) As String
        Return c.Text & vbLf & String.Join(vbLf, c.Controls.Cast(Of Control)().Select(AddressOf Texto))
    End Function

    Friend Shared Sub Marcar(lista As DevExpress.XtraEditors.CheckedListBoxControl, columna As String, valor As Object)
        Dim i = lista.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(r) Convert.ToString(r(columna)) = Convert.ToString(valor))
        Assert.True(i >= 0, valor & " no está en la lista")
        lista.SetItemChecked(i, True)
    End Sub

    ' En la plataforma de reportes el usuario elige el reporte, ve su botón de ejecución, marca al colaborador n, el
    ' corte de marzo de 2031 y el envío por correo (y lo que "elegir" marque) y lo ejecuta; cierra las vistas previas y
    ' devuelve su texto, y comprueba que el PDF le llegó al colaborador.
    Friend Function EjecutarEnHub(reporte As DevExpress.XtraNavBar.NavBarItem, Optional elegir As Action = Nothing) As List(Of String)
        Dim uc = P.UserControlAnaliticsBIP3601
        Ejecutar("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'F', @p1, @p1, 1)", "Fichero " & n, #3/1/2031#)
        MostrarPagina(uc)
        Responder(Sub() uc.ButtonRefresh.PerformClick())
        Responder(Sub() Call New DevExpress.XtraNavBar.NavBarItemLink(reporte).PerformClick())
        Assert.True(uc.btnCentralEjecucionReportes.Visible, "el botón de ejecución no se muestra")
        uc.ComboBox_fechaCorteInicio_Reportes.Text = #3/20/2031#.ToShortDateString()
        Marcar(uc.ListBox_ColaboradoresContactosNotificaciones, "CODIGO", n)
        uc.CheckBox_enviaMail_Reportes.Checked = True
        elegir?.Invoke()
        Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
        Dim directorio = Environment.CurrentDirectory
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Try
            Assert.Contains(Responder(Sub() uc.btnCentralEjecucionReportes.PerformClick()), Function(t) t.Contains(Pharma360.My.Resources.mensaje_mensaje_informacionEnviadaexitosamenteDetalle))
        Finally
            Environment.CurrentDirectory = directorio
        End Try
        Return CerrarVistasConCorreo(antes)
    End Function

    ' Cierra las vistas previas abiertas después de antes, devuelve su texto y comprueba que el PDF le llegó al colaborador n.
    Private Function CerrarVistasConCorreo(antes As List(Of Form)) As List(Of String)
        Dim vistas As New List(Of String)
        For Each vista In Application.OpenForms.Cast(Of Form)().Except(antes).ToList()
            vistas.Add(Texto(vista))
            vista.Close()
        Next
        Dim mensaje = MailTests.CorreoRecibido("reporte" & n & "@localhost")
        Assert.NotNull(mensaje)
        Assert.Matches("(?im)^content-type: application/pdf", mensaje)
        Return vistas
    End Function

    ' La venta de VentaDeLinea con su ítem en la presentación RX n, y las prescripciones del médico en el mes (de 2031)
    ' para el colaborador n: propias (presentación n, del laboratorio) y de otro laboratorio (presentación -n).
    Friend Sub RecetasDeLinea(lin As String, item As String, pob As String, medico As String, fecha As Date, mes As String, propias As Integer, otras As Integer)
        Dim seg = VentaDeLinea(lin, item, pob)
        Ejecutar("UPDATE dbo.T_ITEMS SET COD_PRESENTACION_RX = @p1 WHERE ITEM_COD = @p0", item, n)
        For Each par In {({n, propias}), ({-n, otras})}
            Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (2031, @p6, @p0, @p1, @p2, @p3, @p4, @p5)", fecha, medico, par(0), seg, n, par(1), mes)
        Next
    End Sub

    ' Reporte estratégico de venta directa: con la venta propia de una población filtrada, la vista previa muestra su región
    ' y el PDF del reporte llega por correo al contacto elegido; sin destinatarios elegidos no se genera nada.
    <Fact>
    Public Sub ReporteDevexpress_GeneraElReporteDeLaVentaYLoEnviaEnPdf()
        Dim pob = "RP" & n
        VentaDeLinea(n.ToString("X5"), "RI" & n, pob)
        Dim filtro = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, filtro, "cod_poblacion", pob)
        Pharma360.tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 = filtro
        Dim reporte = Pharma360.My.Resources.recurso_reporte_Estrategico1_nombre

        Pharma360.vg_array_colaboradoresaenviarmail = Nothing
        Dim vistos = Responder(Sub() Pharma360.ejecutaReporteCrystaloDevexpress("Devexpress", reporte, #3/20/2031#, #3/20/2031#, "MAT", True))
        Assert.Contains(vistos, Function(t) t.Contains("Seleccione los destinatarios"))

        Dim vistas As New List(Of String)
        EnviarReporteEnPdf(reporte, vistas)
        Assert.Contains("REGION " & pob, vistas.Single())
    End Sub

    ' Cada reporte del centro de reportes que arma ejecutaReporteDevexpress, con la línea y la región elegidas en el centro
    ' de reportes, venta y rotación propias de la prueba y un colaborador como destinatario, se genera sin ninguna alerta y
    ' llega en PDF.
    <Theory>
    <InlineData("recurso_reporte_Gerencial_nombre")>
    <InlineData("recurso_reporte_Cyritia1_nombre")>
    <InlineData("recurso_reporte_Cyritia2_nombre")>
    <InlineData("recurso_reporte_FuerzaVentasPanelProductos_nombre")>
    <InlineData("recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre")>
    <InlineData("recurso_reporte_ProductividadRecetaria_nombre")>
    Public Sub ReporteDevexpress_CadaReporteSeGeneraSinAlertasYSeEnviaEnPdf(recurso As String)
        Dim item = "LI" & n, lin = n.ToString("X5"), pob = "LP" & n
        Dim seg = VentaDeLinea(lin, item, pob)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) SELECT CAST(a.valor AS int), m.valor, @p0, @p0, @p1, 'V' FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m WHERE a.parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", n, pob)
        Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (2031, 'Marzo', @p0, @p1, 'C', @p2, 5, 50)", #3/1/2031#, item, pob)
        Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (2031, 'Marzo', @p0, 'M', @p1, @p1, @p2, 6)", #3/1/2031#, seg, n)
        Dim lineas As New Pharma360.DS_V_LINEAS()
        Call New Pharma360.DS_V_LINEASTableAdapters.V_LINEASTableAdapter().Fill(lineas.V_LINEAS)
        Pharma360.vg_array_LineasaGraficar = New DataView(lineas.V_LINEAS, "COD_LINEA = '" & lin & "'", "", DataViewRowState.CurrentRows).Cast(Of DataRowView)().ToArray()
        Pharma360.vg_codigosLineas_ReportesP360 = "'" & lin & "'"
        Pharma360.vg_etiquetaLineas_ReportesP360 = "Líneas:    LINEA " & lin
        Pharma360.vg_region_ReportesP360 = "'REGION " & pob & "'"
        Pharma360.vg_etiquetaRegiones_ReportesP360 = "Regiones: REGION " & pob
        Pharma360.tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, Pharma360.tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, "cod_linea", lin)
        Assert.Empty(EnviarReporteEnPdf(Pharma360.My.Resources.ResourceManager.GetString(recurso)))
    End Sub

    ' Genera el reporte para el colaborador n elegido, cierra sus vistas previas (guarda su texto en vistas si se pide),
    ' comprueba que el PDF le llegó y devuelve las alertas vistas.
    Friend Function EnviarReporteEnPdf(reporte As String, Optional vistas As List(Of String) = Nothing) As List(Of String)
        Dim contactos As New DataTable()
        For Each c In {"CODIGO", "NOMBRE", "email", "EMAIL_SUPERVISOR"} : contactos.Columns.Add(c) : Next
        contactos.Rows.Add(n.ToString(), "Gerente " & n, "reporte" & n & "@localhost", "")
        Pharma360.vg_array_colaboradoresaenviarmail = New DataRowView() {New DataView(contactos).Item(0)}
        Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
        Dim directorio = Environment.CurrentDirectory
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim vistos As List(Of String)
        Try
            vistos = Responder(Sub() Pharma360.ejecutaReporteCrystaloDevexpress("Devexpress", reporte, #3/20/2031#, #3/20/2031#, "MAT", True))
        Finally
            Environment.CurrentDirectory = directorio
            Pharma360.vg_array_colaboradoresaenviarmail = Nothing
        End Try
        vistas?.AddRange(CerrarVistasConCorreo(antes))
        Return vistos
    End Function
#End Region

#Region "Gestión de pedidos"
    ' Pedido registrado propio de la prueba con dos líneas (item, unidades, bonificadas).
    Private Function Pedido() As Integer
        Dim cod = CInt(Ejecutar("INSERT INTO mobile.T_CABECERAPEDIDO_PED0001 (fecha_pedido, cod_colab, tipo_visitado, cod_visitado, despachador, estado_pedido) VALUES (@p0, 1, 'C', @p1, 'D', 'registrado'); SELECT SCOPE_IDENTITY()", Date.Today, "K" & n))
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD) VALUES (@p0, @p0, @p1, 'Unidad')", "PA" & n, "Jarabe " & n)
        Ejecutar("INSERT INTO mobile.T_DETALLEPEDIDO_PED0002 (cod_pedido, item_cod, unidades_reales, unidades_bonificadas) VALUES (@p0, @p1, 10, 2)", cod, "PA" & n)
        Ejecutar("INSERT INTO mobile.T_DETALLEPEDIDO_PED0002 (cod_pedido, item_cod, unidades_reales, unidades_bonificadas) VALUES (@p0, @p1, 4, 0)", cod, "PB" & n)
        Return cod
    End Function

    ' Abre la gestión de pedidos y elige el pedido en la lista (clic derecho sobre su fila).
    Private Shared Function ElegirPedido(f As Pharma360.frmGestionPedidos, cod As Integer) As Integer
        Dim v = f.GridViewPedidos
        Dim h = Fila(v, "cod_pedido", cod)
        Assert.True(h >= 0, "el pedido " & cod & " no está en la lista")
        v.FocusedRowHandle = h
        Application.DoEvents()
        f.GetType().GetField("selectedRowIndex", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, h)
        Return h
    End Function

    Private Shared Function Fila(v As DevExpress.XtraGrid.Views.Grid.GridView, columna As String, valor As Object) As Integer
        For h = 0 To v.RowCount - 1
            If Equals(Convert.ToString(v.GetRowCellValue(h, columna)), Convert.ToString(valor)) Then Return h
        Next
        Return -1
    End Function

    Private Shared Function Menu(nombre As String) As ToolStripMenuItem
        Return New ToolStripMenuItem(nombre) With {.Name = nombre}
    End Function

    ' Ver "Solicitud de elaboración pedido": el reporte del pedido elegido se arma con sus líneas en el visor.
    <Fact>
    Public Sub GestionPedidos_MuestraElReporteDelPedidoElegido()
        Dim cod = Pedido()
        Using f = Abrir(New Pharma360.frmGestionPedidos())
            ElegirPedido(f, cod)
            Responder(Sub() Llamar(f, "DetallePedido_Click", f, EventArgs.Empty))
            Dim reporte = Assert.IsType(Of Pharma360.XtraReportPedidosP360)(f.DocumentViewerVisualizacionPedido.DocumentSource)
            Assert.Equal(cod, CInt(reporte.Parameters("p_cod_pedido").Value))
            Dim texto = TextoDocumento(reporte)
            Assert.Contains("Jarabe " & n, texto)
            Assert.Contains("PB" & n, texto)
        End Using
    End Sub

    ' Histórico de despachos de un pedido aún sin despachos: el reporte trae el pedido con todo su saldo.
    <Fact>
    Public Sub GestionPedidos_HistoricoDeDespachosMuestraElPedidoSinDespachos()
        Dim cod = Pedido()
        Using f = Abrir(New Pharma360.frmGestionPedidos())
            ElegirPedido(f, cod)
            Responder(Sub() Llamar(f, "HistoricoDespachos_Click", f, EventArgs.Empty))
            Dim reporte = Assert.IsType(Of Pharma360.XtraReportDespachosPedidosP360)(f.DocumentViewerVisualizacionDespachos.DocumentSource)
            Dim fila = Assert.Single(reporte.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1.V_REPORTE_HISTORICO_DESPACHOPEDIDOS)
            Assert.Equal(14, CInt(fila.saldo_unidades))
        End Using
    End Sub

    ' Despacho total: los saldos pasan a las columnas de despacho; con factura y lote vigente el pedido queda despachado.
    <Fact>
    Public Sub GestionPedidos_DespachoTotalDejaElPedidoDespachado()
        Dim cod = Pedido()
        Using f = Abrir(New Pharma360.frmGestionPedidos())
            ElegirPedido(f, cod)
            Responder(Sub() Llamar(f, "PrepararProcesamientoDespachos_Click", Menu("opcionMenuContextualDespachoTotalPedido"), EventArgs.Empty))
            Dim v = f.GridViewGridViewDespachoItemsPedido
            Assert.Equal(2, v.RowCount)
            For h = 0 To 1
                v.SetRowCellValue(h, "input_numero_factura", "F" & n)
                v.SetRowCellValue(h, "input_numero_lote", "L" & n)
                v.SetRowCellValue(h, "input_fecha_vencimiento_lote", Date.Today.AddYears(1))
            Next
            Dim vistos = Responder(Sub() f.SimpleButtonProcesarDespacho.PerformClick())
            Assert.Contains(vistos, Function(t) t.Contains("despacho exitoso del pedido " & cod))
        End Using
        Assert.Equal("despachado", CStr(Ejecutar("SELECT estado_pedido FROM mobile.T_CABECERAPEDIDO_PED0001 WHERE cod_pedido = @p0", cod)))
        Assert.Equal(12, CInt(Ejecutar("SELECT SUM(unidades_reales_despachadas + unidades_bonificadas_despachadas) FROM mobile.T_DESPACHOSPEDIDO_PED0004 WHERE cod_pedido = @p0 AND cod_item = @p1", cod, "PA" & n)))
    End Sub

    ' Un lote vencido rechaza todo el despacho: no se escribe nada.
    <Fact>
    Public Sub GestionPedidos_LoteVencidoRechazaElDespacho()
        Dim cod = Pedido()
        Using f = Abrir(New Pharma360.frmGestionPedidos())
            ElegirPedido(f, cod)
            Responder(Sub() Llamar(f, "PrepararProcesamientoDespachos_Click", Menu("opcionMenuContextualDespachoTotalPedido"), EventArgs.Empty))
            Dim v = f.GridViewGridViewDespachoItemsPedido
            For h = 0 To 1
                v.SetRowCellValue(h, "input_numero_factura", "F" & n)
                v.SetRowCellValue(h, "input_numero_lote", "V" & h)
                v.SetRowCellValue(h, "input_fecha_vencimiento_lote", Date.Today.AddDays(h))
            Next
            Dim vistos = Responder(Sub() f.SimpleButtonProcesarDespacho.PerformClick())
            Assert.Contains(vistos, Function(t) t.Contains("fecha de vencimiento"))
        End Using
        Assert.Equal("registrado", CStr(Ejecutar("SELECT estado_pedido FROM mobile.T_CABECERAPEDIDO_PED0001 WHERE cod_pedido = @p0", cod)))
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM mobile.T_DESPACHOSPEDIDO_PED0004 WHERE cod_pedido = @p0", cod)))
    End Sub

    ' Anular: el motivo elegido en frmMotivosAnulacionDevolucion queda en el pedido, que pasa a anulado.
    <Fact>
    Public Sub GestionPedidos_AnulaElPedidoConElMotivoElegido()
        Dim cod = Pedido()
        Dim motivo = CInt(Ejecutar("INSERT INTO mobile.T_CATALOGOS_MOBILE (Catalog_type_code, Catalog_type, Catalog_name) VALUES (@p0, 'ANULACION', @p1); SELECT SCOPE_IDENTITY()", Pharma360.vg_catalogTypeCodeMotivosAnulacionPedido, "Cliente cerrado " & n))
        Using f = Abrir(New Pharma360.frmGestionPedidos())
            ElegirPedido(f, cod)
            Dim vistos = Responder(Sub() Llamar(f, "CambiarEstadoPedido_Click", Menu("opcionMenuContextuaAnularPedido"), EventArgs.Empty),
                                   DialogResult.Yes,
                                   Sub(dlg)
                                       Dim m = TryCast(dlg, Pharma360.frmMotivosAnulacionDevolucion)
                                       If m Is Nothing Then Return
                                       m.LookUpEditMotivo.EditValue = motivo
                                       m.MemoEditDescripcion.Text = "cerró " & n
                                   End Sub)
            Assert.True(vistos.Any(Function(t) t.Contains("Cliente cerrado " & n)), String.Join(" | ", vistos))
            Assert.Equal(-1, Fila(f.GridViewPedidos, "cod_pedido", cod))
        End Using
        Assert.Equal("anulado", CStr(Ejecutar("SELECT estado_pedido FROM mobile.T_CABECERAPEDIDO_PED0001 WHERE cod_pedido = @p0", cod)))
        Assert.Equal(motivo, CInt(Ejecutar("SELECT estado_pedido_motivo_CatalogID FROM mobile.T_CABECERAPEDIDO_PED0001 WHERE cod_pedido = @p0", cod)))
    End Sub
#End Region

End Class
