Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

' Trabajos de las pantallas que se apoyan en las grillas, formularios y barra de estado del sustituto de
' DevExpress (filas nuevas del navegador y de la grilla, la fila que la tabla rechaza, recarga de la lista, columnas editables, Ctrl+V,
' columnas de búsqueda, Validate antes de grabar, ventana maximizada), hechos como el usuario con el
' administrador conectado, contra el sustituto de SQL Server, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsGrillasTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    Private ReadOnly Property P As Pharma360.frmPharma360
        Get
            Return principal.Ventana
        End Get
    End Property

    ' Ejecuta la acción del usuario respondiendo Sí a cada cuadro de mensaje; un diálogo propio del programa lo llena
    ' "preparar" y se acepta; devuelve los títulos y textos de los cuadros mostrados.
    Private Shared Function Responder(accion As Action, Optional preparar As Action(Of Form) = Nothing) As List(Of String)
        Return AyudasComunes.Responder(accion, preparar:=preparar, aceptarDialogos:=True)
    End Function

    ' Usuarios (Settings › Seguridad): el usuario agregado con "Add new" del navegador se graba con la clave por defecto.
    <Fact>
    Public Sub Usuarios_ElUsuarioDelNavegadorSeGrabaConLaClavePorDefecto()
        MostrarPagina(P.GridControl_Seguridad_Usuarios)
        Responder(Sub() P.btnrefrescar_Seguridad_Usuarios.PerformClick())
        Responder(Sub() P.ToolStripButton147.PerformClick())
        Dim v = P.GridView_SeguridadUsuarios
        v.SetFocusedRowCellValue("UserName", "u" & n)
        v.SetFocusedRowCellValue("FirstName", "Nombre " & n)
        v.SetFocusedRowCellValue("LastName", "Apellido " & n)
        v.SetFocusedRowCellValue("CodigoEmpresa", Pharma360.vg_laboratorio_implementacion)
        Dim vistos = Responder(Sub() P.btnGrabarSeguridad_Usuarios.PerformClick())
        Dim clave = EjecutarEn(CStr(Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString")), "SELECT Password FROM dbo.Users WHERE UserName = @p0", "u" & n)
        Assert.True(Pharma360.GenerateSHA512String(Pharma360.My.Resources.claveDefaultNuevoUsuarioP360).Equals(clave), String.Join(" | ", vistos))
    End Sub

    ' Pedido registrado propio de la prueba con una línea.
    Private Function Pedido() As Integer
        Dim cod = CInt(Ejecutar("INSERT INTO mobile.T_CABECERAPEDIDO_PED0001 (fecha_pedido, cod_colab, tipo_visitado, cod_visitado, despachador, estado_pedido) VALUES (@p0, 1, 'C', @p1, 'D', 'registrado'); SELECT SCOPE_IDENTITY()", Date.Today, "K" & n))
        Ejecutar("INSERT INTO mobile.T_DETALLEPEDIDO_PED0002 (cod_pedido, item_cod, unidades_reales, unidades_bonificadas) VALUES (@p0, @p1, 10, 2)", cod, "PA" & n)
        Return cod
    End Function

    ' Pedidos: el usuario elige el último pedido de la lista con el botón derecho (sobre su celda) y lo anula; la
    ' lista se recarga con los demás.
    <Fact>
    Public Sub Pedidos_LaListaSeRecargaTrasAnularElUltimoPedido()
        Pedido() : Pedido()
        Dim motivo = CInt(Ejecutar("INSERT INTO mobile.T_CATALOGOS_MOBILE (Catalog_type_code, Catalog_type, Catalog_name) VALUES (@p0, 'ANULACION', @p1); SELECT SCOPE_IDENTITY()", Pharma360.vg_catalogTypeCodeMotivosAnulacionPedido, "Motivo " & n))
        Using f = Abrir(New Pharma360.frmGestionPedidos(), aceptarDialogos:=True)
            Dim v = f.GridViewPedidos, filas = v.RowCount, grilla = Celdas(f.GridControlPedidos)
            Dim celda = grilla.GetCellDisplayRectangle(2, filas - 1, False)
            Dim vistos = Responder(Sub()
                                       For Each clic In {"MouseDown", "MouseUp"}
                                           Dim e As New MouseEventArgs(MouseButtons.Right, 1, celda.X + 5, celda.Y + 5, 0)
                                           grilla.GetType().GetMethod("On" & clic, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grilla, {e})
                                       Next
                                       CType(f.GetType().GetField("menuContextualVisualizacionReportes", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ContextMenuStrip).Close()
                                       f.GetType().GetMethod("CambiarEstadoPedido_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New ToolStripMenuItem() With {.Name = "opcionMenuContextuaAnularPedido"}, EventArgs.Empty})
                                       Application.DoEvents()
                                   End Sub, Sub(dlg) CType(dlg, Pharma360.frmMotivosAnulacionDevolucion).LookUpEditMotivo.EditValue = motivo)
            Assert.True(filas - 1 = v.RowCount AndAlso filas - 1 = grilla.Rows.Count, String.Join(" | ", vistos))
        End Using
    End Sub

    ' Ausencias: la fila creada con "Crear" se escribe en la grilla (colaborador, fechas, tipo, motivo) y se graba;
    ' el colaborador se escribe por su nombre, como lo muestra la columna; uno que no existe queda en su celda para
    ' corregirlo (sin cerrar el programa al pasar a la siguiente);
    ' el motivo, escrito justo antes de grabar, queda en la fila.
    <Fact>
    Public Sub Ausencias_LaFilaCreadaSeEscribeYSeGraba()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, CODIGO, NOMBRE) VALUES (@p0, @p1, @p2)", n, "A" & n, "Visitador " & n)
        Dim diaMaximo = Pharma360.vg_dia_maximo_cambio
        Pharma360.vg_dia_maximo_cambio = 31
        Try
            Using f = Abrir(New Pharma360.frmGestionTiempoNoPromocional(), aceptarDialogos:=True)
                Responder(Sub() f.SimpleButtonCrearInformacionTNP.PerformClick())
                Dim v = f.GridViewGestionTiempoNoPromocional
                Escribir(v, "cod_colab", "Nadie " & n)
                v.FocusedColumn = v.Columns("fecha_inicio_vacacion_ausencia")
                Assert.Equal("cod_colab", v.FocusedColumn.FieldName)
                Escribir(v, "cod_colab", "Visitador " & n)
                Escribir(v, "fecha_inicio_vacacion_ausencia", #3/2/2031#.ToShortDateString())
                Escribir(v, "fecha_fin_vacacion_ausencia", #3/6/2031#.ToShortDateString())
                Escribir(v, "tipo_vacacion_ausencia", "VACACION")
                Escribir(v, "motivo_vacacion_ausencia", "Descanso " & n)
                Dim vistos = Responder(Sub() f.SimpleButtonGrabarInformacionTNP.PerformClick())
                Assert.True(1 = CInt(Ejecutar("SELECT COUNT(*) FROM calendarsP360.T_DIAS_VACACIONES_AUSENCIAS WHERE cod_colab = @p0 AND motivo_vacacion_ausencia = @p1", n, "Descanso " & n)), String.Join(" | ", vistos))
            End Using
        Finally
            Pharma360.vg_dia_maximo_cambio = diaMaximo
        End Try
    End Sub

    ' Ausencias: un bloque pegado con Ctrl+V con un rango de varios días y una línea corta (sólo el código) pega una fila
    ' por día del rango y omite la línea corta.
    <Fact>
    Public Sub Ausencias_ElPegadoConUnaLineaCortaPegaElRango()
        Using f = Abrir(New Pharma360.frmGestionTiempoNoPromocional(), aceptarDialogos:=True)
            Clipboard.SetText(String.Join(vbCrLf, {String.Join(vbTab, {CStr(n), #3/2/2031#.ToShortDateString(), #3/4/2031#.ToShortDateString(), "VACACION", "Pegado " & n}), CStr(n)}))
            Dim grilla = Celdas(f.GridControlGestionTiempoNoPromocional)
            grilla.Focus()
            Dim vistos = Responder(Sub() TeclearCtrl(grilla, "v"c))
            Dim t = f.DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIAS
            Assert.True(t.Select("motivo_vacacion_ausencia = 'Pegado " & n & "'").Length = 3, String.Join(" | ", vistos))
            t.RejectChanges()
        End Using
    End Sub

    ' Líneas de negocio (Settings): la línea nueva con sólo su nombre escrito (sin código) y dejada con un clic en otra fila.
    <Fact>
    Public Sub Lineas_LaLineaSinCodigoMuestraElErrorYNoSeEscribe()
        Dim v = P.GridView_Lineas, t = P.DS_lineas_ADM.T_LINEAS
        Dim grilla = Celdas(P.GridControl_Lineas)
        MostrarPagina(P.GridControl_Lineas)
        Try
            For Each fila In {({"COD_LINEA", "Z" & n Mod 10000}), ({"NOMBRE", "Sin codigo " & n})}
                Responder(Sub() P.BindingNavigato_lineas.AddNewItem.PerformClick())
                v.FocusedColumn = v.Columns(fila(0))
                v.ShowEditor()
                v.ActiveEditor.Text = fila(1)
                v.CloseEditor()
            Next
            Dim actual = grilla.CurrentCell.RowIndex
            Dim vistos = Responder(Sub() grilla.CurrentCell = grilla.Rows(actual - 1).Cells(0))
            Assert.True(P.Visible AndAlso vistos.Count = 1 AndAlso vistos(0).Contains("COD_LINEA"), String.Join(" | ", vistos))
            Assert.Equal(actual, grilla.CurrentCell.RowIndex)
            Assert.Equal("Sin codigo " & n, CStr(v.GetFocusedRowCellValue("NOMBRE")))
            Assert.Empty(t.Select("NOMBRE = 'Sin codigo " & n & "'"))
        Finally
            P.TLINEASBindingSource3.CancelEdit()
            t.RejectChanges()
        End Try
    End Sub

    ' Líneas de negocio: la fila de "Add new" dejada sin escribir con un clic en otra línea muestra el error preguntando si se
    ' corrige, sin cerrar el programa; No la descarta y el clic llega a la otra línea.
    <Fact>
    Public Sub Lineas_LaFilaNuevaSinEscribirSeDescartaAlDejarla()
        Dim t = P.DS_lineas_ADM.T_LINEAS, grilla = Celdas(P.GridControl_Lineas)
        MostrarPagina(P.GridControl_Lineas)
        Dim otra = t.NewT_LINEASRow()
        otra.COD_LINEA = "Y" & n Mod 10000 : otra.NOMBRE = "Otra " & n
        t.AddT_LINEASRow(otra) : otra.AcceptChanges()
        Try
            Responder(Sub() P.BindingNavigato_lineas.AddNewItem.PerformClick())
            Dim filas = grilla.Rows.Count, fila = t.Rows.IndexOf(otra)
            Dim vistos = AyudasComunes.Responder(Sub() ClicIzquierdo(grilla, fila, 1), DialogResult.No)
            Assert.True(P.Visible AndAlso vistos.Count = 1 AndAlso vistos(0).Contains("'COD_LINEA'") AndAlso vistos(0).Contains("Do you want to correct the value?"), String.Join(" | ", vistos))
            Assert.Equal(New System.Drawing.Point(1, fila), grilla.CurrentCellAddress)
            Assert.Equal(filas - 1, grilla.Rows.Count)
        Finally
            P.TLINEASBindingSource3.CancelEdit()
            t.RejectChanges()
            otra.Delete()
            otra.AcceptChanges()
        End Try
    End Sub

    ' Rangos de pagos (Comisiones): con la fila escrita sin tipo, "Add new" del navegador muestra el error preguntando si se
    ' corrige (Sí la conserva y no agrega otra), sin cerrar el programa.
    <Fact>
    Public Sub RangosPagos_LaFilaSinTipoPreguntaAlAgregarOtra()
        Dim v = P.GridView15, grilla = Celdas(P.GridContro_RangosPagos)
        MostrarPagina(P.GridContro_RangosPagos)
        Try
            Responder(Sub() P.BindingNavigator10.AddNewItem.PerformClick())
            Dim filas = grilla.Rows.Count
            Escribir(v, "rangoinferior", "10")
            Escribir(v, "rangosuperior", "20")
            v.CloseEditor()
            Dim vistos = Responder(Sub() P.BindingNavigator10.AddNewItem.PerformClick())
            Assert.True(vistos.Count = 1 AndAlso vistos(0).Contains("'tipo'") AndAlso vistos(0).Contains("Do you want to correct the value?"), String.Join(" | ", vistos))
            Assert.Equal(filas, grilla.Rows.Count)
        Finally
            P.TRANGOSPAGOSBindingSource.CancelEdit()
            P.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS.RejectChanges()
        End Try
    End Sub

    ' Rangos de pagos (Comisiones): los rangos de un tipo grabados 60 %, 100 % y 0 % se ven, tras refrescar, ordenados por el
    ' rango inferior dentro de su tipo (la vista agrupa por tipo y ordena por el rango inferior).
    <Fact>
    Public Sub RangosPagos_LosRangosSeVenOrdenadosPorElRangoInferior()
        For Each inferior In {0.6D, 1D, 0D}
            Ejecutar("INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, porc) VALUES (@p0, @p1, @p2, 1)", "O" & n, inferior, inferior + 0.4D)
        Next
        MostrarPagina(P.GridContro_RangosPagos)
        Responder(Sub() P.btnRefrescaRangosPagos.PerformClick())
        Dim v = P.GridView15
        Assert.Equal({0D, 0.6D, 1D}, Enumerable.Range(0, v.RowCount).Where(Function(i) CStr(v.GetRowCellValue(i, "tipo")) = "O" & n).Select(Function(i) CDec(v.GetRowCellValue(i, "rangoinferior"))))
    End Sub

    ' El usuario hace clic con el ratón en la celda de la grilla.
    Private Shared Sub ClicIzquierdo(grilla As DataGridView, fila As Integer, columna As Integer)
        Dim celda = grilla.GetCellDisplayRectangle(columna, fila, False)
        For Each evento In {"OnMouseDown", "OnMouseUp"}
            grilla.GetType().GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grilla, {New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0)})
        Next
    End Sub

    ' Pesos de distribución: tras "Grabar" con un peso que su celda no admite (la grilla se recarga) y elegir otra versión,
    ' el clic en una celda la enfoca, sin cerrar el programa.
    <Fact>
    Public Sub PesosDistribucion_TrasCambiarDeVersionLaGrillaTomaElClic()
        Dim anio = 9000 + n Mod 900
        For Each mes In {"Enero", "Febrero"}
            For i = 0 To 1
                Ejecutar("INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO, PORCENTAJE_AJUSTADO, VALIDACION, USUARIO) VALUES (@p0, @p1, 'L', @p2, 'P', @p2, @p2, 'L', @p2, 'SEDE', 0.5, 1, 'admin')", anio, mes, n + i)
            Next
        Next
        Using f = Abrir(New Pharma360.frmPesosPorcentualesDistribucionColaboradoresxPoblacion())
            Dim cmb = f.cmbVersionPesosPorcentualesRedistribucion, v = f.DataGridView_Porcentajes_tabla
            Dim grilla = Celdas(f.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos)
            Responder(Sub() cmb.SelectedIndex = cmb.FindStringExact("Enero-" & anio))
            Escribir(v, "PORCENTAJE_AJUSTADO", "40")
            Responder(Sub() ClicIzquierdo(grilla, 1, 2))
            Escribir(v, "PORCENTAJE_AJUSTADO", "abc")
            Responder(Sub() f.btnGrabapesosporcentualesLineasApoyo.PerformClick())
            Responder(Sub() cmb.SelectedIndex = cmb.FindStringExact("Febrero-" & anio))
            Responder(Sub() ClicIzquierdo(grilla, 1, 3))
            Assert.Equal(New System.Drawing.Point(3, 1), grilla.CurrentCellAddress)
        End Using
    End Sub

    ' Ítems (Settings): las filas copiadas de Excel se pegan en la grilla con Ctrl+V tecleado sobre ella.
    <Fact>
    Public Sub Items_CtrlVPegaLasFilasCopiadas()
        MostrarPagina(P.GridControl_Items)
        Clipboard.SetText(String.Join(vbCrLf, {"V1" & n, "V2" & n}.Select(Function(c) c & vbTab & c & vbTab & "Item " & c)))
        Dim grilla = Celdas(P.GridControl_Items)
        grilla.Focus()
        Dim vistos = Responder(Sub() TeclearCtrl(grilla, "v"c))
        Dim t = P.DS_t_items_ADMIN.T_ITEMS
        Try
            Assert.True(t.Select("ITEM_ID IN ('V1" & n & "', 'V2" & n & "')").Length = 2, String.Join(" | ", vistos))
        Finally
            t.RejectChanges()
        End Try
    End Sub

    ' Barra de estado: la llave queda dentro de la barra y abre el cambio de clave.
    <Fact>
    Public Sub BarraDeEstado_LaLlaveAbreElCambioDeClave()
        Dim barra = P.RibbonStatusBar1
        Application.DoEvents()
        Dim llave = barra.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Tag Is P.BarButtonItemUserPassword)
        Assert.True(llave.Visible AndAlso barra.ClientRectangle.Contains(llave.Bounds), llave.Bounds.ToString() & " en " & barra.ClientRectangle.ToString())
        Dim vistos = Responder(Sub() llave.PerformClick())
        Dim cambio = Application.OpenForms.OfType(Of Pharma360.frmCambiarPassword)().ToList()
        Assert.True(cambio.Count = 1, String.Join(" | ", vistos))
        cambio(0).Close()
    End Sub

    ' Cambio de clave: la clave nueva que no se guarda (la cuenta cambió de nombre en otra sesión justo antes de grabarla)
    ' se avisa como error y el diálogo queda abierto. El registro "Login cambio clave", escrito aquí en la base de
    ' seguridad, cambia el nombre entre la comprobación de la clave actual y la grabación de la nueva.
    <Fact>
    Public Sub CambioDeClave_LaClaveQueNoSeGuardaNoSeDaPorCambiada()
        Dim seguridad = CStr(Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString")), usuario = "k" & n
        Dim info = Pharma360.vg_user_info_hash_table, cadena = Pharma360.vg_connectionStringP360
        EjecutarEn(seguridad, "INSERT INTO dbo.Users (UserName, Password, FirstName, LastName, CodigoEmpresa) VALUES (@p0, @p1, 'K', 'K', 'LOCAL'); INSERT INTO dbo.SecurityGroupAssigns (UserId, SecurityGroupId) SELECT SCOPE_IDENTITY(), SecurityGroupID FROM dbo.SecurityGroups WHERE Name = 'Administradores'", usuario, Pharma360.GenerateSHA512String("Actual" & n))
        EjecutarEn(seguridad, "IF OBJECT_ID('dbo.T_LOG_CONECCIONYACCIONES') IS NULL CREATE TABLE dbo.T_LOG_CONECCIONYACCIONES (USUARIO varchar(50), IP varchar(200), ACCION varchar(2000), FUENTE varchar(20), ORIGEN varchar(400))")
        EjecutarEn(seguridad, "CREATE OR ALTER TRIGGER dbo.TR_LOG_RENOMBRA ON dbo.T_LOG_CONECCIONYACCIONES AFTER INSERT AS UPDATE dbo.Users SET UserName = UserName + '_' WHERE UserName IN (SELECT USUARIO FROM inserted WHERE ACCION = 'Login cambio clave')")
        Pharma360.vg_usuario = usuario
        Pharma360.vg_connectionStringP360 = seguridad
        Try
            Using f = Abrir(New Pharma360.frmCambiarPassword())
                f.TextBoxClaveAnterior.Text = "Actual" & n
                f.TextBoxClaveNueva.Text = "Nueva" & n
                f.TextBoxClaveNuevaConfirmacion.Text = "Nueva" & n
                Dim vistos = Responder(Sub() f.btnCambiarClave.PerformClick())
                Assert.True(f.Visible AndAlso vistos.Any(Function(m) m.Contains("No fue posible cambiar la clave")), String.Join(" | ", vistos))
            End Using
        Finally
            Pharma360.vg_usuario = "admin"
            Pharma360.vg_user_info_hash_table = info
            Pharma360.vg_connectionStringP360 = cadena
        End Try
    End Sub

    ' Segmentos por colaborador: las columnas de colaborador y segmento muestran sus nombres, no los códigos.
    <Fact>
    Public Sub ColaboradoresxSegmento_LaGrillaMuestraLosNombres()
        Dim anio = 3000 + n Mod 5000
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, CODIGO, NOMBRE) VALUES (@p0, @p1, @p2)", n, "S" & n, "Visitadora " & n)
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (DES_SEGMENTO) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Segmento " & n))
        Ejecutar("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p1, @p2, 'Marzo')", seg, n, anio)
        Using f = Abrir(New Pharma360.frmColaboradoresxSegmento(), aceptarDialogos:=True)
            Dim combo = f.cmbVersionSegmentosCompetitivosFuerzaVentas
            Responder(Sub() combo.SelectedIndex = combo.FindStringExact("Marzo-" & anio))
            Dim fila = Celdas(f.GridControlAsignacionSegmentosFuerzaVentas).Rows(0)
            Dim textos = fila.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.FormattedValue)).ToList()
            Assert.Contains("Visitadora " & n, textos)
            Assert.Contains("Segmento " & n & " (" & seg & ")", textos)
        End Using
    End Sub

    ' Colaboradores (Settings): el nombre escrito en su campo justo antes de "Grabar" se graba.
    <Fact>
    Public Sub Colaboradores_GrabaElNombreEscritoAntesDeGrabar()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, CODIGO, NOMBRE) VALUES (@p0, @p1, @p2)", n, "C" & n, "Antes " & n)
        MostrarPagina(P.NOMBRETextEdit)
        Responder(Sub() P.btnRefreshColaboradores.PerformClick())
        P.BindingSource_DS_Colaborador_admin.Position = P.BindingSource_DS_Colaborador_admin.Find("COD_COLAB", n)
        P.NOMBRETextEdit.Focus()
        P.NOMBRETextEdit.Text = "Despues " & n
        Responder(Sub() P.btnGrabarColaboradores.PerformClick())
        Assert.Equal("Despues " & n, CStr(Ejecutar("SELECT NOMBRE FROM dbo.T_COLABORADOR WHERE COD_COLAB = @p0", n)))
    End Sub

    ' Cubo MIX: la ventana, maximizada, ocupa el área de trabajo de la pantalla.
    <Fact>
    Public Sub Mix_LaVentanaMaximizadaOcupaLaPantalla()
        Using m As New Pharma360.frmPharma360Mix()
            Responder(Sub() m.Show(Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes(), "PHARMA360_MIX", "MAT", False))
            Assert.Equal(Screen.FromControl(m).WorkingArea, m.Bounds)
        End Using
    End Sub

    ' Ciclos del fichero: dos ciclos nuevos creados uno tras otro, con sus fechas escritas en la grilla, se graban los dos.
    <Fact>
    Public Sub CiclosFichero_DosCiclosNuevosSeguidosSeGraban()
        Dim inicios = {#1/1/2100#.AddDays(n Mod 9000), #1/1/2100#.AddDays(n Mod 9000 + 30)}
        Using f = Abrir(New Pharma360.frmGestionCiclosFichero(), aceptarDialogos:=True)
            Dim v = f.GridViewGestionarCiclosFichero
            For Each inicio In inicios
                Dim vistos = Responder(Sub()
                                           f.BarButtonItemCrearNuevoCiclo.PerformClick()
                                           Escribir(v, "valido_desde", inicio.ToShortDateString())
                                           Escribir(v, "valido_hasta", inicio.AddDays(20).ToShortDateString())
                                       End Sub)
                Assert.True(vistos.Count = 0, String.Join(" | ", vistos))
            Next
            Dim grabado = Responder(Sub() f.BarButtonItemGrabarInformacion.PerformClick())
            Assert.True(2 = CInt(Ejecutar("SELECT COUNT(*) FROM prescr.T_FICHERO WHERE valido_desde IN (@p0, @p1)", inicios(0), inicios(1))), String.Join(" | ", grabado))
        End Using
    End Sub

#Region "Teclado"
    ' Un evento de tecla de X (XKeyEvent, dentro de los 24 long de un XEvent).
    <StructLayout(LayoutKind.Sequential)>
    Private Structure EventoTecla
        Public Tipo, Serie As IntPtr
        Public Enviado As IntPtr
        Public Pantalla, Ventana, Raiz, Subventana, Tiempo As IntPtr
        Public X, Y, XRaiz, YRaiz As Integer
        Public Estado, Codigo, MismaPantalla As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public Relleno As IntPtr()
    End Structure

    <DllImport("libX11.so.6")> Private Shared Function XOpenDisplay(nombre As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XCloseDisplay(d As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XKeysymToKeycode(d As IntPtr, keysym As IntPtr) As Byte
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XDefaultRootWindow(d As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XFlush(d As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XSendEvent(d As IntPtr, w As IntPtr, propagar As Boolean, mascara As IntPtr, ByRef e As EventoTecla) As Integer
    End Function

    ' Teclea Ctrl+letra en la ventana del control como llega del teclado (eventos de tecla de X: Ctrl abajo, letra abajo,
    ' Ctrl arriba, letra arriba ya sin Ctrl, como suele teclearse); el programa los recibe en el control que tiene el foco.
    ' Rápido, la letra sigue al Ctrl sin espera, como la envían un mecanógrafo veloz o una macro de teclado.
    Friend Shared Sub TeclearCtrl(c As Control, letra As Char, Optional rapido As Boolean = False)
        Dim d = XOpenDisplay(IntPtr.Zero)
        Try
            For Each paso In {(&HFFE3, 2, 0), (AscW(letra), 2, 4), (&HFFE3, 3, 4), (AscW(letra), 3, 0)}
                Dim e As New EventoTecla With {.Tipo = New IntPtr(paso.Item2), .Enviado = New IntPtr(1), .Pantalla = d, .Ventana = c.FindForm().Handle, .Raiz = XDefaultRootWindow(d), .X = 1, .Y = 1, .XRaiz = 1, .YRaiz = 1,
                                               .Estado = paso.Item3, .Codigo = XKeysymToKeycode(d, New IntPtr(paso.Item1)), .MismaPantalla = 1, .Relleno = New IntPtr(11) {}}
                XSendEvent(d, e.Ventana, True, New IntPtr(3), e)
                XFlush(d)
                For i = 1 To If(rapido AndAlso paso.Item1 = &HFFE3 AndAlso paso.Item2 = 2, 0, 10)
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                Next
            Next
        Finally
            XCloseDisplay(d)
        End Try
        For i = 1 To 50
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub
#End Region

End Class
