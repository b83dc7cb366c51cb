Imports System.Windows.Forms

' Procesos de las pantallas de mantenimiento (funciones FFVV, packs, NUR, códigos de ítems, planes de exclusión,
' cargas masivas, fuerza de ventas por brick / población / segmento), ejecutados por su propio código como los
' une el programa, con el administrador conectado, contra el sustituto de SQL Server (catálogo de My.Settings),
' sobre filas propias de cada prueba (códigos y años únicos).
<Collection("VariablesGlobalesP360")>
Public Class JobsFormulariosATests

    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New()
        ConectarAdministrador(conectado)
    End Sub

    Private Shared Sub Clic(control As Object, nombre As String)
        Llamar(control, nombre, control, EventArgs.Empty)
    End Sub

    ' Termina la edición de la fila enfocada como al salir de ella: la valida (una alerta de validación la rechaza).
    Private Shared Sub TerminarFila(v As DevExpress.XtraGrid.Views.Grid.GridView)
        Dim valida As Boolean
        Dim alertas = Responder(Sub() valida = v.UpdateCurrentRow())
        Assert.True(valida, String.Join(" | ", alertas))
    End Sub

    ' Funciones FFVV: una función nueva escrita en la grilla se graba en T_FUNCION al confirmar.
    <Fact>
    Public Sub FuncionesFFVV_GrabaLaFuncionNuevaDeLaGrilla()
        Using f = Abrir(New Pharma360.frmAdministracionFuncionesFFVV())
            Dim v = f.GridViewFuncionesFuerzaVentas
            v.AddNewRow()
            Dim h = v.FocusedRowHandle
            v.SetRowCellValue(h, "COD_FUNCION", n)
            v.SetRowCellValue(h, "FUNCION", "Visitador " & n)
            v.SetRowCellValue(h, "DESCRIPCION", "Prueba")
            v.SetRowCellValue(h, "TABLAPAGOS", "T1")
            v.SetRowCellValue(h, "FUNC_ABREV", "VIS")
            v.SetRowCellValue(h, "COD_EMPRESA", "E1")
            TerminarFila(v)
            Dim vistos = Responder(Sub() f.btnGrabarFuncionesFFVV.PerformClick())
            Assert.Single(vistos)
        End Using
        Assert.Equal("Visitador " & n, Ejecutar("SELECT FUNCION FROM dbo.T_FUNCION WHERE COD_FUNCION = @p0", n))
    End Sub

    ' Funciones FFVV: grabar (Sí) con la fila nueva sin sus campos obligatorios no la escribe en T_FUNCION.
    <Fact>
    Public Sub FuncionesFFVV_GrabarNoEscribeLaFilaIncompleta()
        Using f = Abrir(New Pharma360.frmAdministracionFuncionesFFVV())
            Dim v = f.GridViewFuncionesFuerzaVentas
            v.AddNewRow()
            v.SetRowCellValue(v.FocusedRowHandle, "COD_FUNCION", n)
            Responder(Sub() f.btnGrabarFuncionesFFVV.PerformClick())
        End Using
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_FUNCION WHERE COD_FUNCION = @p0", n)))
    End Sub

    Private Sub Item(id As String, Optional tipo As String = "Unidad")
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD) VALUES (@p0, @p0, @p1, @p2)", id, "Item " & id, tipo)
    End Sub

    ' Packs y combos: el componente escrito en la grilla se graba en T_DETALLE_COMBOSYPACKS y aparece en la vista por pack.
    <Fact>
    Public Sub PacksyCombos_GrabaElComponenteDelPack()
        Item("PK" & n, "Pack")
        Item("CP" & n)
        Using f = Abrir(New Pharma360.frmPacksyCombos())
            Dim v = f.DataGridView_repsxpoblaciones_tabla
            v.AddNewRow()
            Dim h = v.FocusedRowHandle
            v.SetRowCellValue(h, "ITEM_ID_COMBO", "PK" & n)
            v.SetRowCellValue(h, "ITEM_ID", "CP" & n)
            v.SetRowCellValue(h, "CANTIDAD", 3)
            v.SetRowCellValue(h, "PESO", 0.25D)
            TerminarFila(v)
            Assert.Single(Responder(Sub() f.bnGrabarCombosyPacks.PerformClick()))
            Assert.Equal(1, f.DS_V_DETALLE_COMBOSYPACKS.V_DETALLE_COMBOSYPACKS.Select("COMBOPACK_ITEM_ID = 'PK" & n & "'").Length)
        End Using
        Assert.Equal(3, CInt(Ejecutar("SELECT CANTIDAD FROM dbo.T_DETALLE_COMBOSYPACKS WHERE ITEM_ID_COMBO = @p0 AND ITEM_ID = @p1", "PK" & n, "CP" & n)))
    End Sub

    ' NUR y costo de ventas: el año elegido carga sus filas; el NUR editado se graba en T_NUR_Y_COSTO_VENTAS.
    <Fact>
    Public Sub CyvetixCostosVentas_GrabaElNurEditadoDelAnio()
        Dim anio = 3000 + n Mod 5000
        Item("NU" & n)
        Ejecutar("INSERT INTO dbo.T_NUR_Y_COSTO_VENTAS (ANIO, ITEM_ID, NUR_VENTA) VALUES (@p0, @p1, 1)", anio, "NU" & n)
        Using f = Abrir(New Pharma360.frmCyvetixCostosVentas())
            f.cmbVersionNurPlanyCostosVenta.Text = anio.ToString()
            Responder(Sub() Clic(f, "cmbVersionNurPlanyCostosVenta_SelectedIndexChanged"))
            Dim v = f.DataGridView_CyveTixCostoVentas_tabla
            Assert.Equal(1, v.RowCount)
            v.FocusedRowHandle = 0
            v.SetRowCellValue(0, "NUR_VENTA", 12.5D)
            TerminarFila(v)
            Responder(Sub() f.bnGrabarInformacionNURCostoVentas.PerformClick())
        End Using
        Assert.Equal(12.5D, CDec(Ejecutar("SELECT NUR_VENTA FROM dbo.T_NUR_Y_COSTO_VENTAS WHERE ANIO = @p0 AND ITEM_ID = @p1", anio, "NU" & n)))
    End Sub

    ' Códigos históricos: la venta del ítem elegido pasa al código nuevo; un código nuevo que no existe se rechaza.
    <Fact>
    Public Sub ActualizacionCodigosItems_PasaLaHistoriaAlCodigoNuevo()
        Item("VI" & n)
        Item("NV" & n)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (GETDATE(), 2024, 'Marzo', @p0, @p1, 'P', 1, 1)", "VI" & n, "CL" & n)
        Using f = Abrir(New Pharma360.frmActualizacionCodigosItems())
            f.cmb_codigoItemActual.SelectedValue = "VI" & n
            f.TextBox_codigoItemNuevo.Text = "XX" & n
            Dim vistos = Responder(Sub() f.btnReemplazarCodigosHistóricosItems.PerformClick())
            Assert.Equal(2, vistos.Count)
            Assert.Contains("XX" & n, vistos(1))
            f.TextBox_codigoItemNuevo.Text = "NV" & n
            Responder(Sub() f.btnReemplazarCodigosHistóricosItems.PerformClick())
        End Using
        Assert.Equal("NV" & n, Ejecutar("SELECT COD_ITEM FROM dbo.T_VENTASREAL WHERE COD_CLIDISTRIB = @p0", "CL" & n))
    End Sub

    ' Año de versión propio de cada prueba (versiones "Marzo-AAAA").
    Private ReadOnly Property Anio As Integer
        Get
            Return 3000 + n Mod 5000
        End Get
    End Property

    ' Elige la versión en el combo como el usuario (el combo se llena de la tabla al abrir).
    Private Shared Sub ElegirVersion(combo As ComboBox, texto As String)
        Dim i = combo.FindStringExact(texto)
        Assert.True(i >= 0, "la versión " & texto & " no está en el combo")
        Responder(Sub() combo.SelectedIndex = i)
    End Sub

    ' Colaborador propio de la prueba (tipo 1), para elegirlo en los combos de colaborador.
    Private Sub Colaborador()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO, ESTADO, T_C_COD_COLAB) VALUES (@p0, @p1, 1, 1, 1)", n, "Colaborador " & n)
    End Sub

    ' Segmentos por colaborador: la fila nueva de la versión elegida (año y mes puestos al crearla) se graba.
    <Fact>
    Public Sub ColaboradoresxSegmento_GrabaLaAsignacionEnLaVersionElegida()
        Ejecutar("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (1, @p0, @p1, 'Marzo')", n, Anio)
        Using f = Abrir(New Pharma360.frmColaboradoresxSegmento())
            ElegirVersion(f.cmbVersionSegmentosCompetitivosFuerzaVentas, "Marzo-" & Anio)
            Dim v = f.GridViewAsignacionSegmentosFuerzaVentas
            Assert.Equal(1, v.RowCount)
            v.AddNewRow()
            Dim h = v.FocusedRowHandle
            v.SetRowCellValue(h, "COD_COLAB", n)
            v.SetRowCellValue(h, "COD_SEG", 2)
            TerminarFila(v)
            Responder(Sub() f.ToolStripBtnGrabarSegmentosxColaborador.PerformClick())
        End Using
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE COD_COLAB = @p0 AND ANIO = @p1 AND MES = 'Marzo' AND COD_SEG = 2", n, Anio)))
    End Sub

    ' Zonas de visita: la versión y el colaborador elegidos cargan sus filas; el tipo de visita cambiado se graba.
    <Fact>
    Public Sub ColaboradoresxPoblacion_GrabaElCambioDeLaVersionElegida()
        Colaborador()
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Marzo', 1, @p1, 'P1', 'SEDE')", Anio, n)
        Using f = Abrir(New Pharma360.frmColaboradoresxPoblacion())
            ElegirVersion(f.cmbVersionRegionesVisita, "Marzo-" & Anio)
            Responder(Sub() f.paramColaborador.SelectedValue = n)
            Dim v = f.GridViewAsignacionPoblacionesFuerzaVentas
            Assert.Equal(1, v.RowCount)
            v.FocusedRowHandle = 0
            v.SetRowCellValue(0, "TIPO", "GIRA")
            TerminarFila(v)
            Responder(Sub() f.bnGrabarPoblacionesxColaborador.PerformClick())
        End Using
        Assert.Equal("GIRA", Ejecutar("SELECT TIPO FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p0 AND COD_COLAB = @p1", Anio, n))
    End Sub

    ' Zonas de visita: un colaborador sin supervisor se elige sin error y toma el supervisor por defecto 9999.
    <Fact>
    Public Sub ColaboradoresxPoblacion_ColaboradorSinSupervisorTomaElSupervisorPorDefecto()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO, ESTADO) VALUES (@p0, @p1, 1, 1)", n, "Colaborador " & n)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Marzo', 1, @p1, 'P1', 'SEDE')", Anio, n)
        Using f = Abrir(New Pharma360.frmColaboradoresxPoblacion())
            ElegirVersion(f.cmbVersionRegionesVisita, "Marzo-" & Anio)
            Assert.Empty(Responder(Sub() f.paramColaborador.SelectedValue = n))
            Assert.EndsWith("(9999)", f.lblSupervisor.Text)
        End Using
    End Sub

    ' Zonas de visita abiertas en una versión (Show con año y mes): la fila nueva toma el año y el mes de esa versión.
    <Fact>
    Public Sub ColaboradoresxPoblacion_AbiertaEnUnaVersionLaFilaNuevaTomaSuVersion()
        Colaborador()
        Using f As New Pharma360.frmColaboradoresxPoblacion()
            Responder(Sub() f.Show(Anio, "Marzo"))
            Responder(Sub() f.paramColaborador.SelectedValue = n)
            Dim v = f.GridViewAsignacionPoblacionesFuerzaVentas
            Responder(Sub() v.AddNewRow())
            Assert.Equal(Anio.ToString(), Convert.ToString(v.GetRowCellValue(v.FocusedRowHandle, "ANIO")))
            Assert.Equal("Marzo", Convert.ToString(v.GetRowCellValue(v.FocusedRowHandle, "MES")))
        End Using
    End Sub

    ' Bloques territoriales: la fila nueva de la versión y el colaborador elegidos se graba en ddd.T_BRICK_REP_SEG.
    <Fact>
    Public Sub ColaboradoresxBrickxSegmento_GrabaElBloqueEnLaVersionElegida()
        Colaborador()
        Ejecutar("INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA) VALUES (@p0, 'Marzo', @p1, 1, 'B1', 'SEDE')", Anio, n)
        Using f = Abrir(New Pharma360.frmColaboradoresxBrickxSegmento())
            ElegirVersion(f.cmbversionAnioMesBricksOrigen, "Marzo-" & Anio)
            Responder(Sub() f.cmbColaboradorOrigenoPivot.SelectedValue = n)
            Dim v = f.GridViewAsignacionBloquesTerritorialesFuerzaVentas
            Assert.Equal(1, v.RowCount)
            v.AddNewRow()
            Dim h = v.FocusedRowHandle
            v.SetRowCellValue(h, "COD_COLAB", n)
            v.SetRowCellValue(h, "COD_SEG", 1)
            v.SetRowCellValue(h, "COD_BRICK", "B2")
            TerminarFila(v)
            Responder(Sub() f.btnGrabarBrickxSegmentoxColaborador.PerformClick())
        End Using
        Assert.Equal("SEDE", Ejecutar("SELECT TIPOVISITA FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p0 AND MES = 'Marzo' AND COD_COLAB = @p1 AND COD_BRICK = 'B2'", Anio, n))
    End Sub

    ' Bricks asociados y no asociados del colaborador en la provincia, para la versión dada.
    <Fact>
    Public Sub ColaboradoresxBrickxSegmentoNoAsociados_MuestraAsociadosYNoAsociados()
        For Each b In {"BA", "BN"}
            Ejecutar("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, provincia) VALUES (@p0, @p0, @p1)", b & n, "PR" & n)
        Next
        Ejecutar("INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA) VALUES (@p0, 'Marzo', @p1, 1, @p2, 'SEDE')", Anio, n, "BA" & n)
        Using f As New Pharma360.frmColaboradoresxBrickxSegmentoNoAsociados()
            Responder(Sub() f.Show("PR" & n, n.ToString(), "Provincia", "Colaborador", Anio.ToString(), "Marzo"))
            Dim t = f.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.SP_GetBricksAsociadosyNoAsociadosxColaborador
            Assert.Equal("ASOCIADO", t.Select("cod_brick = 'BA" & n & "'").Single()("asociado"))
            Assert.Equal("NO ASOCIADO", t.Select("cod_brick = 'BN" & n & "'").Single()("asociado"))
            Assert.Equal(2, f.GridViewAsociacionesdeBricksxRep.RowCount)
        End Using
    End Sub

    ' Poblaciones de la provincia asociadas y no asociadas al colaborador, para la versión dada.
    <Fact>
    Public Sub ColaboradoresxPoblacionNoAsociados_MuestraLasPoblacionesNoAsociadas()
        For Each p In {"PA", "PN"}
            Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION, PROVINCIA) VALUES (@p0, @p0, @p1)", p & n, "PR" & n)
        Next
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Marzo', 1, @p1, @p2, 'SEDE')", Anio, n, "PA" & n)
        Using f As New Pharma360.frmColaboradoresxPoblacionNoAsociados()
            Responder(Sub() f.Show("PR" & n, n.ToString(), "Provincia", "Colaborador", Anio.ToString(), "Marzo"))
            Dim t = f.RepsxPoblacionNoAsocDataSet.SP_GetPoblacionesNoAsociadasxProvincia
            Assert.Equal("NO ASOCIADO", t.Select("pobl_cod = 'PN" & n & "'").Single()("asociado"))
            Assert.Equal("ASOCIADO", t.Select("pobl_cod = 'PA" & n & "'").Single()("asociado"))
        End Using
    End Sub

    ' Auditoría de zonas de visita: los cambios registrados aparecen al abrir la pantalla.
    <Fact>
    Public Sub ColaboradoresxPoblacionAuditoria_MuestraLosCambiosRegistrados()
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA_AUDIT (ANIO, MES, COD_COLAB, COD_POB, TIPO, OPERACION, USUARIO) VALUES (@p0, 'Marzo', @p1, 'P1', 'GIRA', 'INSERT', 'auditor')", Anio, n)
        Using f = Abrir(New Pharma360.frmColaboradoresxPoblacionAuditoria())
            Dim fila = f.RepsxPoblacAuditDataSet.V_APP_POBLACIONXREPRESXVISITA_AUDIT.Select("COD_COLAB = " & n).Single()
            Assert.Equal("GIRA", fila("TIPO"))
            Assert.Equal(Anio.ToString(), fila("ANIO"))
        End Using
    End Sub

    ' Planes de exclusión: el plan nuevo escrito en la grilla de cabeceras se graba.
    <Fact>
    Public Sub AdministracionPlanExclusion_GrabaElPlanNuevo()
        Using f = Abrir(New Pharma360.frmAdministracionPlanExclusion())
            Dim v = f.GridViewControlPlanesExclusion
            v.AddNewRow()
            Dim h = v.FocusedRowHandle
            v.SetRowCellValue(h, "COD_EXCLUSION", n)
            v.SetRowCellValue(h, "VERSION", "V" & n)
            v.SetRowCellValue(h, "DESCRIPCION", "Plan " & n)
            TerminarFila(v)
            Responder(Sub() f.btngrabarDetallePlanExclusion.PerformClick())
        End Using
        Assert.Equal("Plan " & n, Ejecutar("SELECT DESCRIPCION FROM dbo.T_PLANEXCLUSION_ITEMS WHERE COD_EXCLUSION = @p0", n))
    End Sub

    ' Duplicar plan de exclusión: el plan nuevo lleva la descripción escrita y los ítems del plan de origen.
    <Fact>
    Public Sub AdministracionPlanExclusion_DuplicaElPlan()
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION) VALUES (@p0, 'V', 'Origen')", n)
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS_DET (COD_EXCLUSION, ITEM_COD, MOTIVO) VALUES (@p0, @p1, 'M')", n, "DU" & n)
        Using f = Abrir(New Pharma360.frmAdministracionPlanExclusion())
            f.txb_copiaplanExclusionOrigen.Text = n.ToString()
            f.txb_copiaplanExclusionDestino.Text = "Copia " & n
            Responder(Sub() f.btnCopiar.PerformClick())
        End Using
        Assert.Equal("Copia " & n, Ejecutar("SELECT p.DESCRIPCION FROM dbo.T_PLANEXCLUSION_ITEMS p JOIN dbo.T_PLANEXCLUSION_ITEMS_DET d ON d.COD_EXCLUSION = p.COD_EXCLUSION WHERE d.ITEM_COD = @p0 AND p.COD_EXCLUSION <> @p1", "DU" & n, n))
    End Sub

    ' Cargas masivas: sin el contrato ETL las fuentes no se cargan y la pantalla lo avisa nombrando el archivo.
    <Fact>
    Public Sub CargaInformacionProcesos_SinContratoEtlAvisaYNoOfreceFuentes()
        Dim ruta = Path.Combine(Path.GetTempPath(), "sin-contrato-" & n & ".json")
        Pharma360.GestorConfigETL.Inicializar(ruta)
        Try
            Dim alertas As List(Of String) = Nothing
            Using f As New Pharma360.frmCargaInformacionProcesos()
                alertas = Responder(Sub()
                                        f.Show()
                                        Application.DoEvents()
                                    End Sub)
                Assert.Equal(0, f.cbFuenteInformacion.Properties.Items.Count)
            End Using
            Assert.True(alertas.Any(Function(a) a.Contains("No se encontraron fuentes configuradas en EstructuraContratoServiciosETL.json")), String.Join(" | ", alertas))
        Finally
            Pharma360.GestorConfigETL.Inicializar(Nothing)
        End Try
    End Sub

    ' Cargas masivas: un archivo separado por tabuladores (formato detectado al elegirlo) se previsualiza en la grilla.
    <Fact>
    Public Sub CargaInformacionProcesos_PrevisualizaElArchivoSeparadoPorTabuladores()
        Dim ruta = Path.Combine(Path.GetTempPath(), "nur-" & n & ".txt")
        File.WriteAllText(ruta, "ANIO" & vbTab & "CODIGO_ITEM" & vbTab & "NUR_VENTA" & vbLf & Anio & vbTab & "NU" & n & vbTab & "1.5" & vbLf)
        Pharma360.GestorConfigETL.Inicializar(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "EstructuraContratoServiciosETL.json")))
        Try
            Using f As New Pharma360.frmCargaInformacionProcesos()
                Responder(Sub()
                              f.Show()
                              Application.DoEvents()
                          End Sub)
                Dim fuentes = f.cbFuenteInformacion.Properties.Items.Cast(Of Object)().ToList()
                Responder(Sub() f.cbFuenteInformacion.SelectedIndex = fuentes.FindIndex(Function(x) TryCast(x, Pharma360.frmCargaInformacionProcesos.FuenteComboItem)?.Codigo = "NUR_COSTO"))
                ' Lo que deja elegir el archivo en el cuadro de apertura.
                Dim campo = Sub(nombre As String, valor As String) f.GetType().GetField(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, valor)
                campo("strFullFileName", ruta) : campo("strCarpeta", Path.GetDirectoryName(ruta) & "\") : campo("strFileName", Path.GetFileName(ruta))
                f.beArchivo.Text = ruta
                Responder(Sub() Llamar(f, "ConfigurarDelimitadorAutomatico", ruta))
                Responder(Sub() f.btnImportarDatos.PerformClick())
                Assert.Equal(1, Assert.IsType(Of DataTable)(f.GridControlPrevisualizaCargas.DataSource).Rows.Count)
            End Using
        Finally
            Pharma360.GestorConfigETL.Inicializar(Nothing)
            File.Delete(ruta)
        End Try
    End Sub

    ' Segmentos por colaborador: duplicar la versión elegida a otro mes y año copia sus asignaciones.
    <Fact>
    Public Sub ColaboradoresxSegmento_DuplicaLaVersion()
        Ejecutar("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (3, @p0, @p1, 'Marzo')", n, Anio)
        Using f = Abrir(New Pharma360.frmColaboradoresxSegmento())
            ElegirVersion(f.cmbVersionSegmentosCompetitivosFuerzaVentas, "Marzo-" & Anio)
            f.cmbAnioDes.Text = (Anio + 1).ToString()
            f.cmbMesDes.Text = "Abril"
            Responder(Sub() f.btnCopiar.PerformClick())
        End Using
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE COD_COLAB = @p0 AND ANIO = @p1 AND MES = 'Abril' AND COD_SEG = 3", n, Anio + 1)))
    End Sub

    ' Funciones FFVV: una fila sin los campos obligatorios se rechaza con la alerta de validación y no se graba.
    <Fact>
    Public Sub FuncionesFFVV_RechazaLaFilaIncompleta()
        Using f = Abrir(New Pharma360.frmAdministracionFuncionesFFVV())
            Dim v = f.GridViewFuncionesFuerzaVentas
            v.AddNewRow()
            v.SetRowCellValue(v.FocusedRowHandle, "COD_FUNCION", n)
            Dim valida As Boolean = True
            Dim alertas = Responder(Sub() valida = v.UpdateCurrentRow())
            Assert.False(valida)
            Assert.NotEmpty(alertas)
        End Using
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_FUNCION WHERE COD_FUNCION = @p0", n)))
    End Sub

End Class
