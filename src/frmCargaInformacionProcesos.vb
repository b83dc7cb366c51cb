Imports DevExpress.XtraEditors
Imports System.IO
Imports Seguridad
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList.Nodes
Imports System.Data
Imports System.Text
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports Pharma360.Module_ClasesP360
Public Class frmCargaInformacionProcesos
#Region "-- Codigo Sintetico Para Procesos --"

    ''' <summary>
    ''' This is the combo entry for one configured source; an empty Codigo marks the placeholder.
    ''' </summary>
    Public Class FuenteComboItem
        Public Property Codigo As String
        Public Property NombreFuente As String
        Public Property Descripcion As String
        Public Property TieneFiltroPeriodo As Boolean

        ''' <summary>
        ''' The combo displays this text.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return NombreFuente
        End Function

    End Class

    ''' <summary>
    ''' This is one month in the period combo.
    ''' </summary>
    Public Class PeriodoComboItem
        Public Property Anio As Integer
        Public Property Mes As Integer
        Public Property NombreMes As String
        Public Overrides Function ToString() As String
            ' This produces "Mes-Anio", e.g. Mes 3 with Anio 2024 gives "Marzo-2024". The preview
            ' passes this text to ParsearYOrdenarPeriodosGlobal, so changing the format changes
            ' what is parsed there.
            Return NombreMes & "-" & Anio.ToString()
        End Function
    End Class
    ''' <summary>
    ''' strFormat holds FORMATO_CSV, FORMATO_TAB or "Delimited(x)". These exact strings are compared
    ''' when naming the delimiter and are passed to the file readers.
    ''' </summary>
    Private Const FORMATO_CSV As String = "CSVDelimited"
    Private Const FORMATO_TAB As String = "TabDelimited"  'SE HA ESTABLECIDO COMO SE PASA AL PARAMETRO STRFORMAT DE READFILE DE TEXTREAFER.

    'nombre de la tabla sobre la cual se van a borrar datos
    Dim tablaDatosaBorrarP360 As String
    'plantilla de datos a cargar seleccionada en el combo
    Dim plantillaDatosaCargarP360 As String
    'plantilla de la fuente de información seleccionada
    Private codigoFuenteSeleccionada As String
    'Estructura de la plantilla a descargar para auditResults
    Dim queryEstructuraPlantillaDatosP360 As String = Nothing
    'tabla de la información a cargar integral en la cual se irán acumulando los cargues de información seleccionada, realiza también la funcion de tabla previsualizada
    Dim dataTableInformacionCargaP360Integral As DataTable = Nothing
    'tabla de la información a cargar parcial que se cargara en la pantalla para previsualizar
    Dim dataTableInformacionCargaP360Parcial As DataTable = Nothing
    'ruta completa del archivo de carga
    Dim strFullFileName As String
    'ubicación de los archivos TXT y Excel
    Dim strCarpeta As String
    'Nombre del archivo de carga TXT.
    Dim strFileName As String
    'Existe cabecera? Posición de columnas definido por nombre o posición de archivo?
    Dim bolColName As Boolean = True
    'Formato del archivo (csv, tab, custom)
    Dim strFormat As String = FORMATO_CSV

    Const CANTIDAD_BOTONES_TRATAR = 2
    ''' <summary>
    ''' The array's upper bound is CANTIDAD_BOTONES_TRATAR - 1 = 1, giving slots 0 and 1, both
    ''' filled at form load. A third button needs the constant raised.
    ''' </summary>
    Dim arreglodeBotonesaQuitarFoto(CANTIDAD_BOTONES_TRATAR - 1) As SimpleButton
    Private oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    'indica que el delimitador se está configurando automáticamente desde el archivo
    Private _configurandoDelimitadorAutomatico As Boolean = False
    'indica que el combo de fuentes se está llenando
    Private _cargandoFuentes As Boolean = False
    'fuentes de información cargadas desde la configuración ETL
    Private _fuentesConfiguracion As List(Of ConfiguracionFuente) = Nothing

#End Region

    ''' <summary>
    ''' establece el delimitador apropiado dependiendo el seleccionado en el combo.
    ''' </summary>
    Private Sub establecerFormatosenCombo()
        Try
            ' This is True only while ConfigurarDelimitadorAutomatico is writing the controls.
            ' Returning here keeps the detected delimiter from being overwritten, and it also
            ' skips the bolColName refresh at the end.
            If _configurandoDelimitadorAutomatico Then
                Return
            End If

            Select Case cmbCombodeFormatos.SelectedIndex
                Case 0
                    ' Order matters. The Text assignment raises TextChanged, which sets strFormat
                    ' to "Delimited(,)", and the strFormat line below then wins.
                    txtDelimiter.Text = ","
                    txtDelimiter.Enabled = False
                    strFormat = FORMATO_CSV
                Case 1
                    ' Tab format keeps an empty delimiter box. TextChanged briefly sets strFormat
                    ' to "Delimited()" before FORMATO_TAB replaces it.
                    txtDelimiter.Text = ""
                    txtDelimiter.Enabled = False
                    strFormat = FORMATO_TAB
                Case 2
                    'Custom Delimited 
                    If String.IsNullOrEmpty(txtDelimiter.Text) Then
                        ' The fallback to a pipe means the custom format never starts with an
                        ' empty delimiter; the result is "Delimited(|)".
                        txtDelimiter.Text = "|"
                    End If
                    ' Because of Trim, a delimiter typed as a space produces "Delimited()".
                    strFormat = "Delimited(" & txtDelimiter.Text.Trim & ")"
                    txtDelimiter.Enabled = True
                    txtDelimiter.BackColor = Color.FromName("Info")
                ' SelectedIndex is -1 until a format is chosen, as at form load. The delimiter box
                ' is disabled and strFormat keeps its current value, FORMATO_CSV by default.
                Case Else
                    'no acepta otra opcion diferente a las del combo
                    txtDelimiter.Enabled = False
                    txtDelimiter.BackColor = Color.FromName("InactiveBorder")
            End Select
            ' bolColName is refreshed only here, so every path that changes cbColNameHeader must
            ' call this routine. The header click handler does.
            bolColName = Me.cbColNameHeader.Checked
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' lee el arhivo de configuracion C:\conString.txt para setear las cadenas de conexion a los diferentes servidores
    ''' de la plataforma P360
    ''' </summary>
    ''' <returns>Una cadena de conexion cargada desde el archivo de texto conString.txt</returns>
    Private Function ReadConFile() As String
        ' A missing file gives an empty string rather than an error.
        If Not System.IO.File.Exists("C:\conString.txt") Then
            Return String.Empty
        End If

        ' The file can still vanish or be locked after the Exists check, and such IOExceptions
        ' also return an empty string. Other exceptions, such as access denied, are not
        ' IOExceptions and propagate.
        Try
            Using fs As New FileStream("C:\conString.txt", FileMode.Open, FileAccess.Read)
                Using sr As New StreamReader(fs)
                    Return sr.ReadToEnd()
                End Using
            End Using
        Catch ex As System.IO.IOException
            ' Manejar excepción de archivo no encontrado o error de E/S
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' ciclo de carga del formulario
    ''' </summary>
    Private Sub frmCargaInformacionProcesosOpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All setup shares one Try, so a failure in any step skips the steps after it.
        ' CargarFuentesInformacionDesdeJSON shows its own errors instead of throwing.
        Try
            ' The button stays hidden until a source in fuentesConBoton is chosen; from then on
            ' ConfigurarCamposFecha controls it.
            Me.SimpleButtonAllPeriodsFromFile.Visible = False

            'establezco el tamaño inicial del formulario
            oRedimensionarP360.FindAllControls(Me)

            'array con botones para quitarle foco en eventos click cambio de foto
            arreglodeBotonesaQuitarFoto(0) = Me.btnImportarDatos
            arreglodeBotonesaQuitarFoto(1) = Me.btnGrabarInformacion

            'establezco el focus sobre el boton de busquedoa avanzada (el boton llamado a la acción para establecer el estilo de llamado a la acción)
            estableceFocoBotonCallToActionP360(arreglodeBotonesaQuitarFoto, btnImportarDatos)

            'establezco en el combo de formatos el numerito que corresponde al formato de carga
            establecerFormatosenCombo()

            registraLogConeccionyAccion(vg_usuario, "Plataforma de Carga Integral Procesos")

            'llena combos iniciales
            CargarFuentesInformacionDesdeJSON()

            'Llenando combo de distribuidores para las opciones donde sellout_stock
            LLenaSelector_WinComboBox_Distribuidor(Me.cbDistribuidor)

            ' The preview allows no edits, additions or deletions, so the rows saved are exactly
            ' those read from the file.
            GridViewPrevisualizaCargas.OptionsBehavior.Editable = False
            GridViewPrevisualizaCargas.OptionsBehavior.ReadOnly = True
            GridViewPrevisualizaCargas.OptionsView.NewItemRowPosition = NewItemRowPosition.None
            GridViewPrevisualizaCargas.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
            GridViewPrevisualizaCargas.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False


        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try

    End Sub

    Private Sub cbPeriodo_DrawItem(ByVal sender As Object, ByVal e As ListBoxDrawItemEventArgs)
        If e.Item Is Nothing Then
            Return
        End If

        ' Only checked items are recoloured; unchecked ones keep the default appearance.
        Dim checkItem As CheckedListBoxItem = TryCast(e.Item, CheckedListBoxItem)
        If checkItem IsNot Nothing Then
            If checkItem.CheckState = CheckState.Checked Then
                e.Appearance.BackColor = Color.FromArgb(200, 230, 201)
                e.Appearance.ForeColor = Color.FromArgb(27, 94, 32)
            End If
        End If
    End Sub

    Private Sub frmCargaInformacionProcesos_FormClosing(ByVal sender As System.Object, _
                                                        ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        LiberarRecursos()
    End Sub

    Private Sub LiberarRecursos()
        ' The empty catch means cleanup failures never interrupt closing.
        Try
            If dataTableInformacionCargaP360Parcial IsNot Nothing Then
                dataTableInformacionCargaP360Parcial.Dispose()
                dataTableInformacionCargaP360Parcial = Nothing
            End If
            If dataTableInformacionCargaP360Integral IsNot Nothing Then
                dataTableInformacionCargaP360Integral.Dispose()
                dataTableInformacionCargaP360Integral = Nothing
            End If
            _fuentesConfiguracion = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' actualiza el formato valido de entrada en la carga de información
    ''' </summary>
    Private Sub cmbFormats_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCombodeFormatos.SelectedIndexChanged
        Try
            establecerFormatosenCombo()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub cbColNameHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbColNameHeader.Click
        Try
            establecerFormatosenCombo()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Carga las fuentes de información desde el JSON de configuración ETL
    ''' </summary>
    Private Sub CargarFuentesInformacionDesdeJSON()
        ' _cargandoFuentes stays True while the list is rebuilt, so Clear, Add and SelectedIndex =
        ' 0 do not run the selection handler. It is reset before CargarPeriodos and in the catch,
        ' so the handler is never left disabled.
        Try
            ' Iniciando carga de fuentes
            _cargandoFuentes = True

            ' Cargar fuentes desde JSON
            _fuentesConfiguracion = GestorConfigETL.ObtenerTodasLasFuentes()

            ' An empty or missing list aborts before the combo is cleared, so the previous items
            ' remain.
            If _fuentesConfiguracion Is Nothing OrElse _fuentesConfiguracion.Count = 0 Then
                Throw New Exception("No se encontraron fuentes configuradas en EstructuraContratoServiciosETL.json")
            End If


            ' Limpiar items existentes
            cbFuenteInformacion.Properties.Items.Clear()

            ' Agregar elemento default
            cbFuenteInformacion.Properties.Items.Add(New FuenteComboItem() With {
                .Codigo = "",
                .NombreFuente = "Seleccione el tipo de información a procesar",
                .Descripcion = "",
                .TieneFiltroPeriodo = False
                    })

            ' Agregar fuentes al combo
            For Each fuente In _fuentesConfiguracion
                cbFuenteInformacion.Properties.Items.Add(New FuenteComboItem() With {
                    .Codigo = fuente.Codigo,
                    .NombreFuente = fuente.NombreFuente,
                    .Descripcion = fuente.Descripcion,
                    .TieneFiltroPeriodo = fuente.TieneFiltroPeriodo
                })
            Next

            cbFuenteInformacion.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
            ' Index 0 is the placeholder with an empty Codigo. Every handler treats an empty
            ' Codigo as no source selected.
            cbFuenteInformacion.SelectedIndex = 0

            ' This is reset before CargarPeriodos, which does not touch this combo.
            _cargandoFuentes = False

            ' Cargar periodos
            CargarPeriodos()

        Catch ex As Exception
            _cargandoFuentes = False
            despliegaAlertaP360yMessageBox(Me,
                                              My.Resources.mensaje_errorEjecucionProceso,
                                              "Error al cargar fuentes de información: " & LeeExcepcion(ex),
                                              String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Maneja el cambio de selección en el ComboBox de tipo de información
    ''' </summary>
    Private Sub cbFuenteInformacion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFuenteInformacion.SelectedIndexChanged
        Try
            If _cargandoFuentes Then Return

            ' Changing the source always clears the chosen file, even when the placeholder is
            ' selected.
            beArchivo.Text = String.Empty
            ' Establecer foco en botones de acción
            estableceFocoBotonCallToActionP360(arreglodeBotonesaQuitarFoto, Nothing)
            beArchivo.BackColor = estableceFocoComponenteCallToActionP360()

            cbDistribuidor.Visible = False
            lbDistribuidor.Visible = False

            If cbFuenteInformacion.SelectedIndex < 0 Then
                Return
            End If

            Dim fuenteItem As FuenteComboItem = TryCast(cbFuenteInformacion.SelectedItem, FuenteComboItem)

            If fuenteItem Is Nothing Then
                Return
            End If

            ' Si es la opción default, salir
            If String.IsNullOrEmpty(fuenteItem.Codigo) Then
                ' Selecting the placeholder returns before plantillaDatosaCargarP360,
                ' codigoFuenteSeleccionada and the delete controls are updated, so they keep the
                ' previous source's values.
                Return
            End If

            ' Obtener configuración desde el JSON al establecer variables que controlaran los procesos de carga
            plantillaDatosaCargarP360 = fuenteItem.NombreFuente
            ' This is set before AplicarConfiguracionCarga, which may switch back to the
            ' placeholder without clearing this code.
            codigoFuenteSeleccionada = fuenteItem.Codigo

            ' Manejar campos de fecha según configuración
            ConfigurarCamposFecha(fuenteItem)

            ' Configurar según el código de fuente (lógica legacy para compatibilidad)
            AplicarConfiguracionCarga(fuenteItem)

        Catch ex As Exception
            ' This is also reset here, matching CargarFuentesInformacionDesdeJSON.
            _cargandoFuentes = False
            despliegaAlertaP360yMessageBox(Me,
                                              My.Resources.mensaje_errorEjecucionProceso,
                                              "Error al cargar fuentes de información: " & LeeExcepcion(ex),
                                              String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Configura la visibilidad de los campos de fecha según la configuración
    ''' </summary>
    Private Sub ConfigurarCamposFecha(fuente As FuenteComboItem)
        ' Controlar visibilidad del combo de periodos
        Dim mostrarFiltroPeriodo As Boolean = fuente.TieneFiltroPeriodo
        cbPeriodo.Visible = mostrarFiltroPeriodo
        lbPeriodo.Visible = mostrarFiltroPeriodo

        '======================================================================================================
        ' visibilidad del BOTON para detectar todos los períodos del archivo
        ' es la nomenclatura de current_sellout_stock: (RX)
        ' es la nomenclatura de rotacion_incentivos: (MDO)
        Dim fuentesConBoton As String() = {"RX", "MDO"}
        ' Matching ignores case because the code is upper-cased. The same list appears in
        ' btnImportarDatos_Click and must be kept in step.
        Dim mostrarBotonPeriodos As Boolean = fuentesConBoton.Contains(fuente.Codigo.ToUpper())
        ' Controlar visibilidad del botón de "todos los períodos del archivo"
        SimpleButtonAllPeriodsFromFile.Visible = mostrarBotonPeriodos
        ' For other sources every period is unchecked, so a selection made for RX or MDO does not
        ' carry into this source's load.
        If mostrarBotonPeriodos Then
            ' Habilitar "Select All" para esta fuente
            cbPeriodo.Properties.SelectAllItemVisible = True
            cbPeriodo.Properties.SelectAllItemCaption = "(Seleccionar todos)"
        Else
            ' Deshabilitar "Select All" para otras fuentes
            For Each item As CheckedListBoxItem In cbPeriodo.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            cbPeriodo.Properties.SelectAllItemVisible = False
        End If
        '========================================================================================================================


        ' Establecer el formato por defecto según la configuración
        ' Si tieneFiltroPeriodo es true, usar CSV Delimited
        If mostrarFiltroPeriodo Then
            ' Setting SelectedItem runs establecerFormatosenCombo only when the selection actually
            ' changes.
            cmbCombodeFormatos.SelectedItem = "CSV Delimited"
        Else
            cmbCombodeFormatos.SelectedItem = "Custom Delimited"
            ' This is assigned after the combo change so it overrides the "|" fallback.
            ' TextChanged then makes strFormat "Delimited(;)", even when the combo was already on
            ' Custom Delimited and raised no event.
            Me.txtDelimiter.Text = ";"
        End If
    End Sub

    ''' <summary>
    ''' Aplica la configuración específica de carga según el tipo de fuente
    ''' </summary>
    Private Sub AplicarConfiguracionCarga(fuenteItem As FuenteComboItem)
        ' Ocultar todos los controles opcionales
        lbl_borrarInformacion.Visible = False
        cbAnioMesDataBorrar.Visible = False
        btnborrarInformacion.Visible = False
        btnRefrescarInformacionRotacion.Visible = False
        ' The checkbox is shown by default; SELLOUT_STOCK hides it again below.
        CheckEdit_adicionarInformacion.Visible = True

        ' Resetear la instrucción de estructura de plantilla de datos
        queryEstructuraPlantillaDatosP360 = Nothing

        ' A source missing from the configuration keeps every optional control hidden except the
        ' add checkbox, and leaves tablaDatosaBorrarP360 unchanged.
        Dim fuenteConfig As ConfiguracionFuente = GestorConfigETL.ObtenerPorCodigo(fuenteItem.Codigo)

        If fuenteConfig Is Nothing Then
            Return
        End If

        ' Obtener configuración usando el código de la fuente
        Select Case fuenteItem.Codigo.ToUpper()
            Case "SELLOUT_STOCK"
                ' Configuración de rotación para sellout_stock
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                cbDistribuidor.Visible = True
                lbDistribuidor.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                CheckEdit_adicionarInformacion.Visible = False

                ' Tabla de datos a borrar
                tablaDatosaBorrarP360 = "DATA_ROTACION"

                ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                ' y se exprese en formato MMM-YYYY
                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)


            Case "SELLIN_MENSUAL"
                ' Verificar configuración de parámetros globales
                If Module_VariablesGlobalesP360.vg_laboratorio_carga_externa_venta_mensual_diaria Then
                    lbl_borrarInformacion.Visible = True
                    cbAnioMesDataBorrar.Visible = True
                    btnborrarInformacion.Visible = True
                    btnRefrescarInformacionRotacion.Visible = True
                    tablaDatosaBorrarP360 = "FACT_VENTAS"

                    ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                    ' y se exprese en formato MMM-YYYY
                    LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)
                Else
                    ' Switching to the placeholder re-enters
                    ' cbFuenteInformacion_SelectedIndexChanged, which hides the distributor and
                    ' returns. codigoFuenteSeleccionada still holds this source's code.
                    cbFuenteInformacion.SelectedIndex = 0
                    despliegaAlertaP360yMessageBox(Me,
                                                   My.Resources.mensaje_errorEjecucionProceso,
                                                   "Esta función de carga de información externa está deshabilitada para su empresa, solicite al administrador habilitarla por parámetros",
                                                   String.Empty, "Alerta")
                    Return
                End If

            Case "SELLIN_DIARIO"
                If Module_VariablesGlobalesP360.vg_laboratorio_carga_externa_venta_mensual_diaria Then
                    lbl_borrarInformacion.Visible = True
                    cbAnioMesDataBorrar.Visible = True
                    btnborrarInformacion.Visible = True
                    btnRefrescarInformacionRotacion.Visible = True
                    tablaDatosaBorrarP360 = "FACT_VENTAS_DIARIAS"

                    ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                    ' y se exprese en formato MMM-YYYY
                    LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)
                Else
                    ' This is the same fallback as SELLIN_MENSUAL.
                    cbFuenteInformacion.SelectedIndex = 0
                    despliegaAlertaP360yMessageBox(Me,
                                                   My.Resources.mensaje_errorEjecucionProceso,
                                                   "Esta función de carga de información externa está deshabilitada para su empresa, solicite al administrador habilitarla por parámetros",
                                                   String.Empty, "Alerta")
                    Return
                End If

            Case "PRESUPUESTO_NODIST"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                tablaDatosaBorrarP360 = "DATA_NODISTRIBUIDA_PLANVENTAS"

                ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                ' y se exprese en formato MMM-YYYY
                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)

            Case "PRESUPUESTO_DIST"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                tablaDatosaBorrarP360 = "DATA_PLAN_VENTAROTACION"

                ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                ' y se exprese en formato MMM-YYYY
                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)

            Case "FICHERO_CICLO"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                ' This case, RUTERO, NUR_COSTO and VACACIONES set the table but do not refill
                ' cbAnioMesDataBorrar. Its list changes only when the refresh button is pressed.
                tablaDatosaBorrarP360 = "prescr.T_CRUCE_FICHERO"

            Case "COMISIONES_PESOS"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                tablaDatosaBorrarP360 = "incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"

                ' como se basa en un clon de estructura en otro objeto de base de datos, no requiere esta instruccion de creacion de modelo
                queryEstructuraPlantillaDatosP360 = Nothing

                ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cbAnioMesDataBorrar, tablaDatosaBorrarP360)

            Case "RUTERO"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                tablaDatosaBorrarP360 = "mobile.T_TMP_PLANIFICACIONRUTERO"

            Case "NUR_COSTO"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                tablaDatosaBorrarP360 = "dbo.T_NUR_Y_COSTO_VENTAS"

            Case "VACACIONES"
                lbl_borrarInformacion.Visible = True
                cbAnioMesDataBorrar.Visible = True
                btnborrarInformacion.Visible = True
                btnRefrescarInformacionRotacion.Visible = True
                tablaDatosaBorrarP360 = "calendarsP360.T_DIAS_VACACIONES_AUSENCIAS"

            ' MDO and RX change no delete controls, which stay hidden from the reset above.
            Case "MDO"
                'deshabilitado por el momento
            Case "RX"

            Case Else
                ' Para nuevas fuentes, usar la tabla destino de la configuración JSON
                If Not String.IsNullOrEmpty(fuenteConfig.TablaDestino) Then
                    ' An empty TablaDestino leaves tablaDatosaBorrarP360 at whatever the previous
                    ' source set.
                    tablaDatosaBorrarP360 = fuenteConfig.TablaDestino
                End If
        End Select
    End Sub

    ''' <summary>
    ''' refresca los datos de los periodos de información cargada a la fuente externa nuevamente
    ''' </summary>
    Private Sub btnRefrescarInformacionRotacion_Click(sender As Object, e As EventArgs) Handles btnRefrescarInformacionRotacion.Click
        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Dim bolTablaResumida As Boolean = False

            ' codigoFuenteSeleccionada is Nothing until a source is applied. The button becomes
            ' visible only after that, and a Nothing here would surface through the catch.
            Select Case codigoFuenteSeleccionada.ToUpper
                Case "SELLOUT_STOCK",
                     "SELLIN_MENSUAL",
                     "SELLIN_DIARIO",
                     "PRESUPUESTO_DIST",
                     "PRESUPUESTO_NODIST"
                    ' These five sources use the year-month listing. Every other source, including
                    ' COMISIONES_PESOS, uses the full-date listing, matching
                    ' AplicarConfiguracionCarga.
                    bolTablaResumida = True

                Case Else
                    bolTablaResumida = False
            End Select

            If bolTablaResumida Then
                ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                ' y se exprese en formato MMM-YYYY
                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)
            Else
                ' se carga la periodicidad de la información mediante Store procedures desde la fuente DB
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cbAnioMesDataBorrar, tablaDatosaBorrarP360)
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' borra un periodo cargado previamente en la tabla de la fuente seleccionada
    ''' </summary>
    Private Sub btnborrarInformacion_Click(sender As Object, e As EventArgs) Handles btnborrarInformacion.Click
        Dim r As MsgBoxResult
        r = MsgBox("¿Desea eliminar esta Información ahora? Los datos anteriores se perderán (tendrán que ser cargados posteriormente)." & vbNewLine & "Fuente: " & plantillaDatosaCargarP360, MsgBoxStyle.YesNoCancel,
                        "Borrado de Información fuentes externas")

        ' Only Yes proceeds; No and Cancel both leave the data untouched.
        If (r = MsgBoxResult.Yes) Then
            Dim instruccionSQLP360 As String = String.Empty
            Try
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                ' Permission is checked after confirmation and inside the Try, so the Finally
                ' closes the wait form on either outcome.
                Dim bolHasAccess = Module_VariablesGlobalesP360.oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")
                'Si tiene permiso de operador se procede con el borrado
                If bolHasAccess Then

                    ' Obtener el texto seleccionado en el combo
                    Dim periodoSeleccionado As String = cbAnioMesDataBorrar.Text

                    ' Separar el mes y el año usando el delimitador "-"
                    Dim indexOfDash As Integer = periodoSeleccionado.IndexOf("-")

                    ' Text without a dash, including an empty combo, is rejected. The Return still
                    ' passes through the Finally and closes the wait form.
                    If indexOfDash < 0 Then
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                                     "Seleccione un período válido para borrar",
                                                     String.Empty, "Alerta")
                        Return
                    End If

                    ' Everything after the first dash is taken as the year, so text with two
                    ' dashes keeps the second dash in anio.
                    Dim mes As String = periodoSeleccionado.Substring(0, indexOfDash)  ' Mes (MMM) - Ej: "Enero"
                    Dim anio As String = periodoSeleccionado.Substring(indexOfDash + 1)  ' Año (AAAA) - Ej: "2025"

                    ' This string is built only for the log entry below. The delete itself goes
                    ' through DB_BorrarInformacionCargasPrevias with separate arguments.
                    instruccionSQLP360 = "SP_BorrarInformacionCargasPrevias('" & anio & "', '" & mes & "', '" & Me.codigoFuenteSeleccionada & "')"
                    DB_BorrarInformacionCargasPrevias(anio, mes, Me.codigoFuenteSeleccionada)


                    'borro el contenido del combo de año mes de la tabla respectiva y lo refresco
                    Me.cbAnioMesDataBorrar.Text = String.Empty
                    ' This refills with the same listing the refresh button uses for each source.
                    If {"SELLOUT_STOCK", "SELLIN_MENSUAL", "SELLIN_DIARIO", "PRESUPUESTO_DIST", "PRESUPUESTO_NODIST"}.Contains(Me.codigoFuenteSeleccionada.ToUpper) Then
                        LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cbAnioMesDataBorrar, tablaDatosaBorrarP360)
                    Else
                        LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cbAnioMesDataBorrar, tablaDatosaBorrarP360)
                    End If

                    registraLogConeccionyAccion(vg_usuario, String.Concat("Se procedió con el borrado de información fuentes externas: ", instruccionSQLP360))

                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto,
                                                  My.Resources.mensaje_borradoInformacionAntigua,
                                                  String.Empty, "Informacion")
                Else
                    ' No tiene permisos
                    despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                   Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                                   String.Empty, "Alerta")
                End If

            Catch be As BusinessP360Exception
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, be.errorP360Mensaje,
                                               String.Empty, "error")
            Catch ex As Exception
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex),
                                               String.Empty, "Error")
            Finally
                cerrarP360WaitForm()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Esta función es utilizada para buscar en particular la ruta del archivo de rotaciones (txt,csv etc)
    ''' y validar que haya sido realmente seleccionado con éxito para continuar el proceso de carga
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnbuscarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            SelecccionaArchivo()

            'limpio el datagrid de datos previsualizados si es el caso
            If Not CheckEdit_adicionarInformacion.Checked Then
                ' Without "add" checked, picking a file discards the accumulated preview, so the
                ' new file must be previewed before saving.
                limpiarDatosdelGrid()
            End If

            ' Detectar el delimitador reconocido
            If Not String.IsNullOrEmpty(beArchivo.Text) Then
                Dim delimitadorDetectado As String = "Delimitador detectado: "
                Select Case strFormat
                    Case FORMATO_CSV
                        delimitadorDetectado &= "Coma (,)"
                    Case FORMATO_TAB
                        delimitadorDetectado &= "Tabulador"
                    Case Else
                        delimitadorDetectado &= "[" & txtDelimiter.Text & "]"
                End Select
            End If


        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Esta función es utilizada para buscar en particular la ruta del archivo de rotaciones (txt,csv etc)
    ''' y validar que haya sido realmente seleccionado con éxito para continuar el proceso de carga
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelecccionaArchivo()
        Try

            'Abrir cuadro de dialogo para seleccionar archivo
            Using fileDlg As New OpenFileDialog
                fileDlg.Title = "Seleccionar archivo incentivos"
                fileDlg.InitialDirectory = "C:\BasesPharma360\"
                fileDlg.Filter = "Archivos de Texto (*.txt)|*.txt|Separados por comas(*.csv)|*.csv|Todos los archivos (*.*)|*.*"
                fileDlg.FilterIndex = 2
                fileDlg.RestoreDirectory = True
                If fileDlg.ShowDialog() = DialogResult.OK Then
                    ' Only an OK result replaces the file fields; a cancelled dialog keeps the
                    ' previous file.
                    strFullFileName = fileDlg.FileName
                    beArchivo.Text = strFullFileName
                    ' The trailing backslash is required because the preview label joins
                    ' strCarpeta and strFileName without a separator.
                    strCarpeta = Path.GetDirectoryName(strFullFileName) & "\"
                    strFileName = Path.GetFileName(strFullFileName)

                    ' Detectar delimitador automáticamente
                    ConfigurarDelimitadorAutomatico(strFullFileName)
                End If
            End Using


            'array con botones para quitarle foco en eventos click cambio de foto
            estableceFocoBotonCallToActionP360(arreglodeBotonesaQuitarFoto, Me.btnImportarDatos)

        Catch ex As Exception
            ' The exception is wrapped and rethrown for the caller to show.
            Throw New Exception("Ha sucedido un error en proceso selección Archivo ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Maneja errores de validación unificados (sin proceso legacy)
    ''' </summary>
    Private Sub ManejarErrorValidacion(be As BusinessP360Exception)
        ' Only a validation-point error with at least one recorded inconsistency opens the report.
        ' All other cases fall through to the plain message.
        Dim esErrorYaControlado = EsErrorYaControladoMedianteValidationPoint(be)

        If esErrorYaControlado Then
            ' Si lanza validation point: generar reporte de validación
            Try
                Dim cantVal = DB_ValidaConsistenciaIntegralInformacion(0, "VALIDACION_CARGAS_P360")
                ' A count of 0 means there is nothing to show, so the general message below is
                ' used instead.
                If cantVal > 0 Then

                    If Not frmValidaConsistenciaIntegralInformacion.Visible Then
                        frmValidaConsistenciaIntegralInformacion.Show()
                    Else
                        frmValidaConsistenciaIntegralInformacion.BringToFront()
                        frmValidaConsistenciaIntegralInformacion.Activate()
                    End If
                    frmValidaConsistenciaIntegralInformacion.Text = "Utilitario para validación integral y quality assurance QA de la información plataforma P360° (PROCESOS DE CARGA)"
                    frmValidaConsistenciaIntegralInformacion.Appearance.BorderColor = Color.Red

                    frmValidaConsistenciaIntegralInformacion.GridView_ValidacionIntegralInformacion.ExpandAllGroups()


                    frmValidaConsistenciaIntegralInformacion.btnRefrescar.Visible = False
                    despliegaAlertaP360(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, "Se detectaron inconsistencias en la información. Revisa el reporte de validación.", String.Empty,
                                        My.Resources.error_icon32)
                    ' The wait form is closed here and again by the caller's Finally.
                    cerrarP360WaitForm()

                    Return
                End If
            Catch ex As Exception
                ' Si falla la generación del reporte, mostrar error
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
                Return
            End Try
        End If

        ' Error general sin validation point
        cerrarP360WaitForm()
        ' This is reached for non-validation errors and for validation errors with zero recorded
        ' inconsistencies.
        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, be.errorP360Mensaje, String.Empty, "error")
    End Sub
    ''' <summary>
    ''' Proceso unificado de carga de información para todas las fuentes (genérico y dinámico)
    ''' </summary>
    Private Sub btnCargaInformacionBaseDatosOpt_Click(sender As Object, e As EventArgs) Handles btnGrabarInformacion.Click
        ' This is the start time for the elapsed time shown in lbl_registrosGrabados.
        Dim sw As DateTime = DateTime.Now
        Dim listaPeriodosParaProcesamiento As List(Of PeriodoInfoGlobal) = Nothing

        Try

            ' Obtener configuración de la fuente seleccionada
            Dim fuenteItem As FuenteComboItem = TryCast(cbFuenteInformacion.SelectedItem, FuenteComboItem)
            If fuenteItem Is Nothing OrElse String.IsNullOrEmpty(fuenteItem.Codigo) Then
                Throw New Exception("Debe seleccionar la fuente de información.")
            End If

            Dim codigoFuente As String = fuenteItem.Codigo.ToUpper()
            Dim nombreFuentePresentacion As String = fuenteItem.NombreFuente
            ' Only SELLOUT_STOCK passes a distributor. The ?. operator gives Nothing when no
            ' distributor is selected, and the check below rejects that.
            Dim distribuidorSeleccionado As String = If(codigoFuente = "SELLOUT_STOCK", cbDistribuidor.SelectedItem?.ToString(), String.Empty)


            If codigoFuente = "SELLOUT_STOCK" Then

                If String.IsNullOrEmpty(distribuidorSeleccionado) Then
                    Throw New Exception("Debe seleccionar el distribuidor.")
                End If

            End If

            ' The preview is the only place that fills this table. reseteaFormulario clears it
            ' after a successful save, so the same preview cannot be saved twice.
            If dataTableInformacionCargaP360Integral Is Nothing OrElse dataTableInformacionCargaP360Integral.Rows.Count = 0 Then
                Throw New Exception("No hay registros para cargar. Primero previsualice/prepare el archivo.")
            End If

            ' This reads a global that this form does not set. Checking it here makes a source
            ' without tablaDestino fail before any data is prepared.
            If String.IsNullOrWhiteSpace(Module_VariablesGlobalesP360.vg_NombreTablaDestino) Then
                Throw New Exception(String.Format("Configuración inválida de fuente ETL.{0}Fuente: {1}{2}Campo faltante: tablaDestino{3}Origen: EstructuraContratoServiciosETL.json",
                                                  vbCrLf, nombreFuentePresentacion, vbCrLf, vbCrLf))
            End If


            ' MODO UNIFICADO: Usar el proceso genérico con BulkInsert
            abrirP360WaitForm("(1) Preparando carga ...")
            ' The steps run in a fixed order: prepare, bulk copy of the whole previewed table,
            ' then processing. The wait-form titles number them (1) and (2.x).
            DB_SP_PrepararCargaInformacion(codigoFuente, distribuidorSeleccionado)

            establecertituloP360WaitForm("(1) Cargando datos masivamente ...")
            ' All periods of a multi-period preview are copied in this single call. Splitting by
            ' period happens only in the processing loop below.
            DB_Copybulk(codigoFuente, distribuidorSeleccionado, dataTableInformacionCargaP360Integral)

            ' Obtener períodos para informe RX (si es fuente RX)
            Dim fuentesQueRequierenAuditoria As String() = {"RX", "MDO"}  ' Fuentes que requieren tabla de auditoría
            Dim esFuenteRX As Boolean = (codigoFuente = "RX")
            Dim esFuenteMDO As Boolean = (codigoFuente = "MDO")
            ' For RX and MDO, the periods processed below are parsed from cbPeriodo.Text and not
            ' from the list used at preview. The selection must not change between preview and
            ' save, or the processed periods will differ from the rows copied.
            Dim esFuenteAuditRX As Boolean = fuentesQueRequierenAuditoria.Contains(codigoFuente)
            Dim periodoInfoHistorica As PeriodoInfoGlobal = Nothing
            Dim periodoInfoActual As PeriodoInfoGlobal = Nothing

            If esFuenteRX Then
                ' RX compares each period only against the historical segments period. MDO also
                ' needs the current bricks period.
                periodoInfoHistorica = CrearPeriodoInfoGlobal(DB_ObtenerPeriodoSegmentosColaboradorVigente())
            ElseIf esFuenteMDO Then
                periodoInfoHistorica = CrearPeriodoInfoGlobal(DB_ObtenerPeriodoSegmentosColaboradorVigente())
                periodoInfoActual = CrearPeriodoInfoGlobal(DB_ObtenerPeriodoBricksColaboradorVigente())
            End If

            ' Procesar períodos si es necesario
            If esFuenteAuditRX Then
                ' Obtener períodos seleccionados desde el CheckedComboBoxEdit
                listaPeriodosParaProcesamiento = ParsearYOrdenarPeriodosDesdeTextoGlobal(cbPeriodo.Text)

                ' Procesar cada período seleccionado
                For Each periodoInfo As PeriodoInfoGlobal In listaPeriodosParaProcesamiento
                    establecertituloP360WaitForm($"(2.1) Procesando información incremental ... {periodoInfo.Original}")
                    ' Procesar incrementalmente cada período
                    DB_SP_ProcesarCargaInformacion(codigoFuente, distribuidorSeleccionado,
                                                   periodoInfo.AnioDataProcesamiento,
                                                   periodoInfo.NombreMesDataProcesamiento)

                    ' This alert is raised once per period, before the analytic step for that
                    ' period.
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto,
                        $"Carga de Información para: {nombreFuentePresentacion} del mes {periodoInfo.Original} ha finalizado", String.Empty,
                        My.Resources.ok_icon32)


                    ' Ejecutar Store Procedure de comparación para RX
                    If esFuenteRX Then
                        establecertituloP360WaitForm($"(2.2) Generando información analítica RX ... {periodoInfo.Original}")
                        DB_SP_ProcesarInformacionAuditRX(CStr(periodoInfo.AnioDataProcesamiento),
                                                         periodoInfo.NombreMesDataProcesamiento,
                                                         periodoInfoHistorica.AnioDataProcesamiento.ToString(),
                                                         periodoInfoHistorica.NombreMesDataProcesamiento,
                                                         vg_codigo_fichero_medico_version_vigente)

                    ElseIf esFuenteMDO Then

                        establecertituloP360WaitForm($"(2.2) Generando información analítica MDO ... {periodoInfo.Original}")

                        ' USAR SP DE COMPARACIÓN MDO PARA AUDITORÍA DE VENTAS
                        DB_SP_ProcesarInformacionAuditVTA(CStr(periodoInfo.AnioDataProcesamiento),
                                                                  periodoInfo.NombreMesDataProcesamiento,
                                                                  periodoInfoHistorica.AnioDataProcesamiento.ToString(),
                                                                  periodoInfoHistorica.NombreMesDataProcesamiento,
                                                                  periodoInfoActual.AnioDataProcesamiento.ToString(),
                                                                  periodoInfoActual.NombreMesDataProcesamiento)

                    End If
                Next
            Else
                ' Procesar directamente sin loop (fuente no procesa por períodos)
                Dim periodoInfo As PeriodoInfoGlobal = Nothing
                ' The list is assigned only in the branch above, so here it is Nothing and the
                ' call always receives year 0 and an empty month.
                If listaPeriodosParaProcesamiento IsNot Nothing AndAlso listaPeriodosParaProcesamiento.Count > 0 Then
                    periodoInfo = listaPeriodosParaProcesamiento.FirstOrDefault()
                End If


                establecertituloP360WaitForm("(2.1) Procesando información incremental ... ")

                DB_SP_ProcesarCargaInformacion(codigoFuente, distribuidorSeleccionado,
                                               If(periodoInfo?.AnioDataProcesamiento, 0), If(periodoInfo?.NombreMesDataProcesamiento, ""))

                despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto,
                          $"Carga de Información para: {nombreFuentePresentacion} ha finalizado",
                          String.Empty,
                          My.Resources.ok_icon32)

            End If

            ' Finalizar y mostrar resultados
            lbl_registrosGrabados.Text = $" Grabados en: {(DateTime.Now - sw)}"
            ' The label above shows the elapsed time as a TimeSpan, e.g. "00:01:05.1234567" for 65
            ' seconds.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto,
                                         $"El proceso de carga de información para: {nombreFuentePresentacion} ha finalizado",
                                         String.Empty, "Informacion")
            ' This clears the preview and the period selection, so the next load must start with a
            ' new preview.
            reseteaFormulario()

        Catch be As BusinessP360Exception
            ' This catch must stay before the general catch; otherwise business errors would never
            ' reach the validation report.
            ManejarErrorValidacion(be)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                        LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub GridViewPrevisualizaCargas_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles GridViewPrevisualizaCargas.CustomColumnDisplayText
        ' Columns without a field name show the group row handle instead of data.
        If e.Column.FieldName = [String].Empty Then
            e.DisplayText = e.GroupRowHandle.ToString()

        End If
    End Sub

    Private Sub GridViewPrevisualizaCargas_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GridViewPrevisualizaCargas.CustomDrawRowIndicator
        ' Negative handles are group and special rows, which keep the default drawing.
        If e.RowHandle >= 0 Then
            ' Handles are zero-based, so the first data row shows 0. IndicatorWidth 44 leaves room
            ' for several digits.
            e.Info.DisplayText = e.RowHandle.ToString()
            e.Appearance.FillRectangle(e.Cache, e.Bounds)
            Using fuenteIndicador As New Font(e.Appearance.Font.FontFamily, 7)
                e.Graphics.DrawString(e.Info.DisplayText, fuenteIndicador, e.Appearance.GetForeBrush(e.Cache), e.Bounds)
            End Using
            ' Handled stops the grid from drawing its own indicator over the number.
            e.Handled = True
        End If
    End Sub

#Region "Metodos para gestionar el flujo de configuracion y validaciones runtime de la informacion a ser cargada."

    ''' <summary>
    ''' método utilizado para resetear las variables que se van usando
    ''' </summary>
    Private Sub reseteaFormulario()

        Try
            estableceFocoBotonCallToActionP360(arreglodeBotonesaQuitarFoto, Nothing)
            beArchivo.BackColor = Module_rutinasGlobalesPharma360.estableceFocoComponenteCallToActionP360()

            'Establecemos en cero el combo de periodo
            If Not Me.cbPeriodo Is Nothing Then
                If Not Me.cbPeriodo.Properties Is Nothing Then
                    For Each item As CheckedListBoxItem In Me.cbPeriodo.Properties.Items
                        item.CheckState = CheckState.Unchecked
                    Next

                    ' EditValue and Text are cleared as well as the item states, so that a later
                    ' save, which parses cbPeriodo.Text, sees no period.
                    Me.cbPeriodo.EditValue = Nothing
                    cbPeriodo.Text = String.Empty
                End If
            End If

            'reseteamos distribuidores
            cbDistribuidor.Text = String.Empty

            'dejamos en false el adicionar información
            CheckEdit_adicionarInformacion.Checked = False
            ' The checkbox stays hidden until the next successful preview shows it.
            CheckEdit_adicionarInformacion.Visible = False

            'limpiamos el grid de datos eliminando todas sus columnas
            limpiarDatosdelGrid()

        Catch ex As Exception
            ' The exception is rethrown to the caller, which runs inside the save routine's Try.
            Throw New Exception("Ha sucedido un error en limpieza del formulario ", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Procedimiento para limpiar los datos del grid de información procesada para su previsualización
    ''' </summary>
    Public Sub limpiarDatosdelGrid()
        ' The empty catch means clearing never fails visibly.
        Try

            ' liberamos los recursos sobre el último archivo cargado
            If dataTableInformacionCargaP360Parcial IsNot Nothing Then
                dataTableInformacionCargaP360Parcial.Dispose()
                dataTableInformacionCargaP360Parcial = Nothing
            End If

            If dataTableInformacionCargaP360Integral IsNot Nothing Then
                dataTableInformacionCargaP360Integral.Dispose()
                dataTableInformacionCargaP360Integral = Nothing
            End If

            ' Columns are cleared before unbinding so the next binding builds columns from the new
            ' table rather than keeping the old ones.
            GridViewPrevisualizaCargas.Columns.Clear()
            GridControlPrevisualizaCargas.DataSource = Nothing

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Redimensiona los controles del formulario de acuerdo con su nuevo tamaño.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmCargaInformacionProcesos_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    Private Sub txtDelimiter_TextChanged(sender As Object, e As EventArgs) Handles txtDelimiter.TextChanged
        Try
            ' This runs on every text change, including the assignments made in
            ' establecerFormatosenCombo and ConfigurarDelimitadorAutomatico. Those routines
            ' therefore set strFormat after changing the text so that their value is the one that
            ' stays.
            strFormat = "Delimited(" & txtDelimiter.Text.Trim & ")"
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Permite la descarga de la plantilla con los registros de información corporativa listos para cargar y generar automáticamente 
    ''' invocando a la capa de acceso a datos a/del sistema de bases de datos principal.
    ''' </summary>
    ''' <remarks>
    ''' Uso de la descarga de la estructura de archivo de auditoría RX
    ''' Llama a la capa de acceso a datos para obtener la estructura con la cual se realiza el proceso.
    ''' </remarks>
    Private Sub SimpleButtonDescargarFormatosCargaP360_Click(sender As Object, e As EventArgs) Handles SimpleButtonDescargarFormatosCargaP360.Click
        Try
            ' Validar que haya una fuente seleccionada
            If String.IsNullOrWhiteSpace(codigoFuenteSeleccionada) Then
                despliegaAlertaP360yMessageBox(
                    Me,
                    My.Resources.mensaje_errorEjecucionProceso,
                    "Seleccione un tipo de información a cargar antes de descargar plantillas.",
                    String.Empty,
                    "INFORMACION")
                Return
            End If

            ' Obtener configuración de la fuente
            Dim fuenteConfig As ConfiguracionFuente = GestorConfigETL.ObtenerPorCodigo(Me.codigoFuenteSeleccionada)

            If fuenteConfig Is Nothing Then
                despliegaAlertaP360yMessageBox(
                    Me,
                    My.Resources.mensaje_errorEjecucionProceso,
                    $"No se encontró la fuente con código '{Me.codigoFuenteSeleccionada}' en el JSON EstructuraContratoServiciosETL.json.",
                    String.Empty,
                    "INFORMACION")
                Return
            End If

            ' Validar que tenga al menos un contrato configurado
            If fuenteConfig.Contratos Is Nothing OrElse fuenteConfig.Contratos.Count = 0 Then
                despliegaAlertaP360yMessageBox(
                    Me,
                    My.Resources.mensaje_errorEjecucionProceso,
                    $"La fuente '{fuenteConfig.NombreFuente}' no tiene contratos configurados en el JSON.",
                    String.Empty,
                    "INFORMACION")
                Return
            End If

            ' Preguntar al usuario si desea descargar
            Dim mensajeConfirmacion As String = $"¿Desea descargar la(s) plantilla(s) de contrato para el módulo {fuenteConfig.NombreFuente}?" & vbCrLf &
                                                $"Se generarán: {String.Join(", ", fuenteConfig.Contratos.Keys)}"

            If MsgBox(mensajeConfirmacion, MsgBoxStyle.YesNo, "Descarga de formatos de carga masiva P360°") = MsgBoxResult.Yes Then

                ' Obtener ruta donde se guardará la plantilla en tiempo de ejecución
                Dim parametersDictionary As Dictionary(Of String, String) = getParametrosSistemaDB({"PATH_GENERACION_ARCHIVOS_B2B"})
                ' The indexer throws if the parameter is missing, and that surfaces through the
                ' general catch.
                Dim PathLayOutPlantillaAuditResults As String = parametersDictionary("PATH_GENERACION_ARCHIVOS_B2B")

                ' ========== GENERACIÓN DE PLANTILLAS (SOPORTA MÚLTIPLES CONTRATOS) ==========

                ' Si hay múltiples contratos, pedir carpeta. Si solo hay 1, pedir archivo
                If fuenteConfig.Contratos.Count > 1 Then
                    ' MÚLTIPLES CONTRATOS: Generar una plantilla por cada contrato configurado
                    Using folderDlg As New FolderBrowserDialog
                        ' More than one contract writes one file per contract into a chosen
                        ' folder. Exactly one contract asks for a single file name instead.
                        folderDlg.Description = "Seleccione la carpeta donde se guardarán las plantillas"
                        folderDlg.SelectedPath = PathLayOutPlantillaAuditResults

                        If folderDlg.ShowDialog() <> DialogResult.OK Then
                            Return ' Usuario canceló
                        End If

                        abrirP360WaitForm("Generando plantillas...")

                        ' ========== GENERACIÓN DINÁMICA DESDE CONFIGURACIÓN ETL ==========
                        ' Iterar sobre todos los contratos y generar una plantilla por cada uno
                        For Each nombreContrato In fuenteConfig.Contratos.Keys
                            Dim contrato As ContratoConfig = fuenteConfig.Contratos(nombreContrato)

                            ' Validar que tenga configuración de plantilla
                            If contrato.GeneracionPlantilla Is Nothing OrElse String.IsNullOrWhiteSpace(contrato.GeneracionPlantilla.NombrePlantilla) Then
                                ' This is thrown inside the loop after the wait form is open. The
                                ' catch closes it, and templates already written for earlier
                                ' contracts stay on disk.
                                Throw New Exception($"El contrato '{nombreContrato}' no tiene definido generacionPlantilla.nombrePlantilla.")
                            End If

                            ' Construir query dinámicamente
                            Dim queryPlantillaContrato As String = ConstruirQueryPlantilla(fuenteConfig, nombreContrato)

                            ' Generar estructura de plantilla para este contrato
                            Dim estructuraContrato As String = DB_GenerarEstructuraModeloDataCargaMasivaP360(queryPlantillaContrato, ";"c)

                            ' Guardar con el nombre configurado
                            Dim rutaArchivoContrato As String = IO.Path.Combine(folderDlg.SelectedPath, contrato.GeneracionPlantilla.NombrePlantilla)
                            ' WriteAllText replaces an existing file of the same name, and
                            ' Encoding.UTF8 writes a byte order mark.
                            File.WriteAllText(rutaArchivoContrato, estructuraContrato, System.Text.Encoding.UTF8)
                        Next

                        cerrarP360WaitForm()
                        MsgBox($"Plantillas generadas con éxito en: {folderDlg.SelectedPath}", MsgBoxStyle.Information, "Proceso de generación finalizado")

                        ' Abrir carpeta en explorador
                        If IO.Directory.Exists(folderDlg.SelectedPath) Then
                            Process.Start("explorer.exe", folderDlg.SelectedPath)
                        End If
                    End Using
                Else
                    ' UN SOLO CONTRATO: Guardar como archivo
                    ' ========== GENERACIÓN DINÁMICA DESDE CONFIGURACIÓN ETL ==========
                    Dim nombreContrato As String = fuenteConfig.Contratos.Keys.First()
                    ' Keys.First cannot fail here because Contratos.Count was checked to be
                    ' non-zero above.
                    Dim contrato As ContratoConfig = fuenteConfig.Contratos(nombreContrato)

                    ' Validar que tenga configuración de plantilla
                    If contrato.GeneracionPlantilla Is Nothing OrElse String.IsNullOrWhiteSpace(contrato.GeneracionPlantilla.NombrePlantilla) Then
                        Throw New Exception($"El contrato '{nombreContrato}' no tiene definido generacionPlantilla.nombrePlantilla.")
                    End If

                    Using saveFileDlg As New SaveFileDialog
                        saveFileDlg.Filter = "Archivos CSV (*.csv)|*.csv"
                        saveFileDlg.InitialDirectory = PathLayOutPlantillaAuditResults
                        saveFileDlg.RestoreDirectory = True
                        saveFileDlg.FileName = contrato.GeneracionPlantilla.NombrePlantilla

                        If saveFileDlg.ShowDialog() <> DialogResult.OK Then
                            Return ' Usuario canceló
                        End If

                        abrirP360WaitForm("Generando plantilla...")

                        ' Construir query dinámicamente y generar
                        Dim query As String = ConstruirQueryPlantilla(fuenteConfig, nombreContrato)
                        Dim estructuraDatosP360DistribuidorAuditResults As String = DB_GenerarEstructuraModeloDataCargaMasivaP360(query, ";"c)
                        File.WriteAllText(saveFileDlg.FileName, estructuraDatosP360DistribuidorAuditResults, System.Text.Encoding.UTF8)

                        cerrarP360WaitForm()

                        If MsgBox("La plantilla se ha generado con éxito. ¿Desea abrir el archivo?", MsgBoxStyle.YesNo, "Proceso de generación finalizado") = MsgBoxResult.Yes Then
                            ' This opens the file with the application associated with .csv.
                            Process.Start(saveFileDlg.FileName)
                        End If
                    End Using
                End If
            End If

        Catch be As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, be.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

#Region "Detección Automática de Delimitador"

    ''' <summary>
    ''' Configura automáticamente el delimitador basándose en la detección
    ''' </summary>
    Private Sub ConfigurarDelimitadorAutomatico(rutaArchivo As String)
        Try
            ' Detectar el delimitador del archivo
            Dim delimitadorDetectado As String = DetectarDelimitadorArchivo(rutaArchivo)
            ' The flag is raised before any control is changed. Setting SelectedIndex below raises
            ' SelectedIndexChanged, and establecerFormatosenCombo returns early while the flag is
            ' set, so the detected delimiter is not replaced by the combo's defaults.
            _configurandoDelimitadorAutomatico = True
            ' Configurar según el delimitador detectado
            Select Case delimitadorDetectado
                Case ","
                    cmbCombodeFormatos.SelectedIndex = 0
                    ' Assigning the text raises TextChanged, which sets strFormat to
                    ' "Delimited(,)". strFormat is assigned after the text so the final value is
                    ' FORMATO_CSV, and this order must be kept.
                    txtDelimiter.Text = ","
                    txtDelimiter.Enabled = False
                    strFormat = FORMATO_CSV
                Case vbTab
                    cmbCombodeFormatos.SelectedIndex = 1
                    ' TextChanged sets strFormat to "Delimited()" here. The line below must stay
                    ' after this one to restore FORMATO_TAB.
                    txtDelimiter.Text = ""
                    txtDelimiter.Enabled = False
                    strFormat = FORMATO_TAB
                Case Else
                    cmbCombodeFormatos.SelectedIndex = 2
                    txtDelimiter.Text = delimitadorDetectado
                    txtDelimiter.Enabled = True
                    txtDelimiter.BackColor = Color.FromName("Info")
                    ' This gives the same value TextChanged already produced, e.g. a detected ";"
                    ' gives "Delimited(;)".
                    strFormat = "Delimited(" & delimitadorDetectado & ")"

            End Select

            ' The flag is cleared here and again in the catch below. If it stayed True, every
            ' later format change from the combo would be ignored.
            _configurandoDelimitadorAutomatico = False

        Catch ex As Exception
            ' Si falla la detección, mantener el valor por defecto
            _configurandoDelimitadorAutomatico = False
        End Try
    End Sub

#End Region

#Region "Construcción Dinámica de Queries desde Configuración ETL"

    ''' <summary>
    ''' Construye dinámicamente la query SQL para obtener la estructura de plantilla de carga masiva
    ''' basándose en el contrato configurado en EstructuraContratoServiciosETL.json
    ''' </summary>
    ''' <param name="fuente">Configuración de la fuente</param>
    ''' <param name="contratoNombre">Nombre del contrato (AuditResultsLaboratorioBase, AuditResultsDistribuidorBase, etc.)</param>
    ''' <returns>Query SQL con AS [nombreArchivo Configurado]</returns>
    Private Function ConstruirQueryPlantilla(fuente As ConfiguracionFuente, contratoNombre As String) As String
        If fuente Is Nothing Then Throw New Exception("Fuente nula.")
        If String.IsNullOrWhiteSpace(contratoNombre) Then Throw New Exception("Contrato no especificado.")

        ' Contract names are looked up exactly as stored in the dictionary.
        If fuente.Contratos Is Nothing OrElse Not fuente.Contratos.ContainsKey(contratoNombre) Then
            Throw New Exception($"No existe el contrato '{contratoNombre}' para la fuente '{fuente.NombreFuente}'.")
        End If

        Dim contrato As ContratoConfig = fuente.Contratos(contratoNombre)
        If contrato.GeneracionPlantilla Is Nothing OrElse contrato.GeneracionPlantilla.Origen Is Nothing Then
            Throw New Exception($"El contrato '{contratoNombre}' no tiene configurada la sección 'generacionPlantilla'.")
        End If

        Dim origen As GestorConfigETL.OrigenPlantillaConfig = contrato.GeneracionPlantilla.Origen

        If String.IsNullOrWhiteSpace(origen.NombreObjetoDB) Then
            Throw New Exception($"generacionPlantilla.origen.nombreObjetoDB no está definido para el contrato '{contratoNombre}'.")
        End If

        ' Obtener campos del contrato orden correcto segun JSON
        Dim selectColumns As New List(Of String)
        ' Column order follows the source's canonical field list, not the order of the contract
        ' mapping. Fields absent from the mapping are left out.
        Dim camposOrderCorrecto As List(Of CampoConfig) = fuente.ObtenerCamposMapeables()

        For Each campoConfig In camposOrderCorrecto
            Dim nombreCanonico As String = campoConfig.Nombre

            If contrato.Mapeo Is Nothing Then
                Continue For
            End If

            ' Validar si el campo existe en los mapeos
            If Not contrato.Mapeo.ContainsKey(nombreCanonico) Then
                Continue For
            End If

            Dim aliasCampo As String = contrato.Mapeo(nombreCanonico)
            ' The alias becomes the template's column header, e.g. a mapping from campo_a to
            ' "Nombre" gives campo_a AS [Nombre].
            selectColumns.Add($"{nombreCanonico} AS [{EscapeSqlBracket(aliasCampo)}]")
        Next

        If selectColumns.Count = 0 Then
            Throw New Exception($"No se pudo construir el SELECT: el contrato '{contratoNombre}' no tiene mapeos que coincidan con los campos canónicos.")
        End If

        'Variables para limitar resultados y aplicar distinct a la query
        Dim topClause As String = ""
        ' A Top of 0 or less means no row limit.
        If origen.Top > 0 Then
            topClause = "TOP (" & origen.Top.ToString() & ") "
        End If

        Dim distinctClause As String = If(origen.Distinct, "DISTINCT ", "")

        ' Construir query final: SELECT nombre_canonico AS [Nombre Configurado]
        Dim query As String =
            "SELECT " & distinctClause & topClause & vbCrLf &
            "  " & String.Join("," & vbCrLf & "  ", selectColumns) & vbCrLf &
            "FROM " & origen.NombreObjetoDB

        ' For example, with Distinct true, Top 10 and two mapped fields, the result reads "SELECT
        ' DISTINCT TOP (10)", then "campo_a AS [A]," and "campo_b AS [B]" on their own lines, then
        ' "FROM" and the object name.
        Return query
    End Function

#End Region

#Region "Carga de Periodos"

    ''' <summary>
    ''' Carga los períodos disponibles (año-mes) para selección multiple en el combo de periodos.
    ''' Genera automáticamente los meses de los últimos 5 años, hasta el mes actual.
    ''' </summary>
    Private Sub CargarPeriodos()
        ' Errors are silenced, so a failure can leave the combo partly filled or empty.
        Try
            Dim nombresMeses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio",
                                             "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

            cbPeriodo.Properties.Items.Clear()

            ' Obtener año y mes actuales
            Dim anioActual As Integer = DateTime.Now.Year
            Dim mesActual As Integer = DateTime.Now.Month

            ' Generar los últimos 5 años con 12 meses cada uno
            Dim anioInicio As Integer = anioActual
            ' This covers five years: the current one and the four before it.
            Dim anioFin As Integer = anioActual - 4

            For anio As Integer = anioInicio To anioFin Step -1
                ' Para el año actual, empezar desde el mes actual; para años anteriores, 12 meses completos
                Dim mesFin As Integer = If(anio = anioActual, mesActual, 12)

                ' Periods are listed newest first. The count is the current month plus 48, e.g. 51
                ' items in March.
                For mes As Integer = mesFin To 1 Step -1
                    ' Mes 3 with Anio Y displays as "Marzo-Y" through PeriodoComboItem.ToString.
                    Dim item As New PeriodoComboItem() With {
                        .Anio = anio,
                        .Mes = mes,
                        .NombreMes = nombresMeses(mes - 1)
                    }
                    ' Only these periods can be checked later. Periods detected in a file outside
                    ' this window are not marked, although the detection summary still lists them.
                    cbPeriodo.Properties.Items.Add(item)
                Next
            Next

            ' Forzar visualización de texto en los items del dropdown
            cbPeriodo.Properties.TextEditStyle = TextEditStyles.DisableTextEditor


        Catch ex As Exception
            ' Silenciar errores en carga de períodos
        End Try
    End Sub

#End Region


#Region "Carga de o selección múltiple de periodos para reporte de auditoría desde el View de B2C"

    ''' <summary>
    ''' Maneja el evento click de la búsqueda del archivo de carga de información
    ''' </summary>
    Private Sub beArchivo_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles beArchivo.ButtonClick
        ' This uses the same selection logic as SelecccionaArchivo, but the accumulated preview is
        ' kept.
        Try
            ' Usar el proceso unificado de selección de archivo
            Using fileDlg As New OpenFileDialog
                fileDlg.Title = "Seleccionar archivo"
                fileDlg.InitialDirectory = "C:\BasesPharma360\"
                fileDlg.Filter = "Archivos de Texto (*.txt)|*.txt|Separados por comas(*.csv)|*.csv|Todos los archivos (*.*)|*.*"
                fileDlg.FilterIndex = 2
                fileDlg.RestoreDirectory = True
                If fileDlg.ShowDialog() = DialogResult.OK Then
                    strFullFileName = fileDlg.FileName
                    beArchivo.Text = strFullFileName
                    strCarpeta = Path.GetDirectoryName(strFullFileName) & "\"
                    strFileName = Path.GetFileName(strFullFileName)

                    ' Detectar delimitador automáticamente
                    ConfigurarDelimitadorAutomatico(strFullFileName)
                End If
            End Using


            'array con botones para quitarle foco en eventos click cambio de foto
            estableceFocoBotonCallToActionP360(arreglodeBotonesaQuitarFoto, btnImportarDatos)

        Catch ex As Exception
            ' This is rethrown from an event handler, so it reaches the application's
            ' unhandled-exception handling instead of an alert.
            Throw New Exception("Ha sucedido un error en proceso selección Archivo ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Carga automáticamente TODOS los períodos encontrados en el archivo seleccionado
    ''' Este botón lee el archivo y marca todos los períodos disponibles en el archivo.
    ''' </summary>
    Private Sub SimpleButtonAllPeriodsFromFile_Click(sender As Object, e As EventArgs) Handles SimpleButtonAllPeriodsFromFile.Click
        Try
            ' Validar que hay un archivo seleccionado
            If String.IsNullOrEmpty(beArchivo.Text) OrElse Not File.Exists(beArchivo.Text) Then
                XtraMessageBox.Show("Seleccione un archivo primero.", "Aviso",
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Returns inside the Try still run the Finally, which restores the cursor.
                Return
            End If

            ' Validar que hay una fuente de información seleccionada
            Dim fuenteItem As FuenteComboItem = TryCast(cbFuenteInformacion.SelectedItem, FuenteComboItem)
            If fuenteItem Is Nothing OrElse String.IsNullOrEmpty(fuenteItem.Codigo) Then
                XtraMessageBox.Show("Seleccione el tipo de información primero.", "Aviso",
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            ' Actualizar cursor durante la carga
            Me.Cursor = Cursors.WaitCursor

            ' Detectar períodos en el archivo
            Dim periodosDetectados As List(Of String) = DetectarPeriodosEnArchivo(beArchivo.Text, fuenteItem.Codigo, strFormat)

            ' The list above was read with the current strFormat, so the delimiter must be correct
            ' before pressing this button. An empty list also results when no contract matches the
            ' header.
            If periodosDetectados.Count = 0 Then
                despliegaAlertaP360yMessageBox(Me, "Sin periodos", "No se encontraron periodos válidos en el archivo.",
                                             String.Empty, "Advertencia")
                Return
            End If

            ' Marcar los períodos detectados en el combo
            MarcarPeriodosEnCombo(periodosDetectados)

            cbPeriodo.BackColor = Module_rutinasGlobalesPharma360.estableceFocoComponenteCallToActionP360()
            ' Hacer que el combo sea visible para que el usuario confirme sus opciones
            cbPeriodo.ShowPopup()

            ' Mostrar resumen de períodos detectados
            ' Convertir períodos YYYYMM a formato MES-AÑO para mostrar al usuario
            Dim periodosFormatoUsuario As List(Of String) = periodosDetectados.Select(
                Function(p)
                    ' A detected value with a month outside 1..12 becomes an empty line in this
                    ' summary and matches no combo item.
                    Return YYYYMM_A_MesAnio(p)
                End Function
            ).ToList()

            despliegaAlertaP360yMessageBox(Me, "Periodos Detectados",
                                         $"Se detectaron {periodosFormatoUsuario.Count} periodo(s) y se han seleccionado automáticamente:" & vbCrLf & vbCrLf &
                                         String.Join(vbCrLf, periodosFormatoUsuario),
                                         String.Empty, "Informacion")

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, "Error", "Error al detectar periodos: " & ex.Message,
                                         String.Empty, "Error")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Detecta todos los períodos (YYYYMM) presentes en el archivo de carga
    ''' Lee el archivo con el delimitador del formato previamente seleccionado
    ''' </summary>
    ''' <param name="pathArchivo">Ruta del archivo CSV</param>
    ''' <param name="codigoFuente">Código de la fuente (RX, MDO, SELLOUT_STOCK, etc.)</param>
    ''' <param name="formatoArchivo">Formato del archivo seleccionado (CSVDelimited, TabDelimited, AnyDelimited)</param>
    ''' <returns>Lista de períodos detectados en formato YYYYMM</returns>
    Private Function DetectarPeriodosEnArchivo(pathArchivo As String, codigoFuente As String, formatoArchivo As String) As List(Of String)
        Dim periodosUnicos As New HashSet(Of String)

        Dim fuente As ConfiguracionFuente = GestorConfigETL.ObtenerPorCodigo(codigoFuente)
        ' Sources without a period filter return an empty list without opening the file.
        If fuente Is Nothing OrElse Not fuente.TieneFiltroPeriodo Then
            Return New List(Of String)
        End If

        ' Obtener el delimitador desde formato
        Dim delimitador As Char = GetDelimitadorDesdeStrFormat(formatoArchivo)

        ' Leer el archivo con TextFieldParser usando formato previamente seleccionado
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(pathArchivo, System.Text.Encoding.UTF8)
            parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            parser.SetDelimiters(delimitador.ToString())
            ' Quoted fields may contain the delimiter.
            parser.HasFieldsEnclosedInQuotes = True

            ' Leer primera línea (encabezado)
            If parser.EndOfData Then
                Return New List(Of String)
            End If

            ' The first line is always read as the header, whatever cbColNameHeader says. Period
            ' detection depends on matching its names to a contract.
            Dim encabezado As String() = parser.ReadFields()

            ' Obtener headers normalizados desde el encabezado
            Dim rawHeaders As New List(Of String)
            For Each h In encabezado
                Dim normalized = GestorConfigETL.NormalizarHeader(h)
                If Not String.IsNullOrWhiteSpace(normalized) Then
                    rawHeaders.Add(normalized)
                End If
            Next

            ' Detectar contrato y obtener información de mapeo
            Dim contratoDetectado As String = GestorConfigETL.DetectarContrato(rawHeaders, fuente)
            If String.IsNullOrEmpty(contratoDetectado) Then
                Return New List(Of String)
            End If

            Dim contrato As ContratoConfig = fuente.Contratos(contratoDetectado)
            Dim mapeoContrato As Dictionary(Of String, String) = contrato.Mapeo

            ' Encontrar el índice de la columna de período
            Dim indexPeriodo As Integer = -1

            ' Construir diccionario de índice por nombre de campo original
            Dim indexPorHeader As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            ' With duplicate headers, the first position is kept. Lookups ignore case.
            For i = 0 To encabezado.Length - 1
                Dim headerNormalizado = GestorConfigETL.NormalizarHeader(encabezado(i))
                If Not String.IsNullOrWhiteSpace(headerNormalizado) AndAlso Not indexPorHeader.ContainsKey(headerNormalizado) Then
                    indexPorHeader.Add(headerNormalizado, i)
                End If
            Next

            ' Obtener periodicidad del objeto fuente (no hardcodeado)
            Dim periodicidad As CampoConfig = fuente.ObtenerCampoPeriodo()

            ' Encontrar el alias que corresponde al campo periodo
            Dim aliasPeriodo As String = ""
            If periodicidad IsNot Nothing Then
                ' The period field is found in the mapping without regard to case. Its mapped
                ' value is the file header to look for.
                Dim headerDelJSON = mapeoContrato.Keys.FirstOrDefault(Function(k) k.Equals(periodicidad.Nombre, StringComparison.OrdinalIgnoreCase))
                If headerDelJSON IsNot Nothing Then
                    aliasPeriodo = mapeoContrato(headerDelJSON)
                End If
            End If

            ' If there is no period alias, or the alias is missing from the file header, no
            ' periods are returned.
            If String.IsNullOrEmpty(aliasPeriodo) OrElse Not indexPorHeader.ContainsKey(aliasPeriodo) Then
                Return New List(Of String)
            End If

            indexPeriodo = indexPorHeader(aliasPeriodo)

            ' Leer todas las líneas de datos
            While Not parser.EndOfData
                ' A malformed line is skipped instead of stopping detection.
                Try
                    Dim fields As String() = parser.ReadFields()

                    ' Short rows that lack the period column are skipped.
                    If fields IsNot Nothing AndAlso indexPeriodo < fields.Length Then
                        Dim valorPeriodo As String = fields(indexPeriodo)?.Trim()

                        ' Normalizar el período y añadir a la lista
                        Dim periodoYYYYMM As String = NormalizarPeriodoA_YYYYMM_Static(valorPeriodo)
                        If Not String.IsNullOrEmpty(periodoYYYYMM) Then
                            ' The HashSet keeps each period once, however many rows carry it.
                            ' Fixed-width YYYYMM strings sort chronologically, so the descending
                            ' sort puts "202503" before "202412".
                            periodosUnicos.Add(periodoYYYYMM)
                        End If
                    End If
                Catch
                    ' Ignorar errores de parsing en línea individual
                End Try
            End While
        End Using

        ' Retornar lista ordenada descendente (más recientes primero)
        Return periodosUnicos.OrderByDescending(Function(p) p).ToList()
    End Function


    ''' <summary>
    ''' Normaliza un período encontrado en el archivo a formato YYYYMM (Static para compatibilidad)
    ''' </summary>
    Private Function NormalizarPeriodoA_YYYYMM_Static(valorPeriodo As String) As String
        ' Si está vacío, retornar vacío
        If String.IsNullOrWhiteSpace(valorPeriodo) Then
            Return ""
        End If

        ' Limpiar espacios
        valorPeriodo = valorPeriodo.Trim()

        ' Si ya está en formato YYYYMM (6 dígitos)
        If valorPeriodo.Length = 6 AndAlso valorPeriodo.All(Function(ch) Char.IsDigit(ch)) Then
            ' Any six digits pass without a range check, e.g. "202513" is returned as is.
            Return valorPeriodo
        End If

        ' Si está en formato YYYY-MM-dd o similar
        If valorPeriodo.Length >= 10 AndAlso valorPeriodo(4) = "-"c AndAlso valorPeriodo(7) = "-"c Then
            ' "2025-03-15" and "2025-03-15T10:00" both give "202503". "2025-03" is too short and
            ' falls through.
            Dim year As String = valorPeriodo.Substring(0, 4)
            Dim mes As String = valorPeriodo.Substring(5, 2)
            If year.All(Function(c) Char.IsDigit(c)) AndAlso mes.All(Function(c) Char.IsDigit(c)) Then
                Return year & mes
            End If
        End If

        ' Si contiene "/" intenta parsearlo
        If valorPeriodo.Contains("/") Then
            ' Slash dates are read as day/month/year: "15/03/2025" gives "202503" and "03/04/2025"
            ' gives "202504". The day part is not checked, and the year must be between 1900 and
            ' 2100.
            Dim parts = valorPeriodo.Split("/"c)
            If parts.Length = 3 Then
                ' Asumir formato DD/MM/YYYY o similar
                Dim mes As Integer
                Dim year As Integer
                If Integer.TryParse(parts(1), mes) AndAlso Integer.TryParse(parts(2), year) AndAlso
                   mes >= 1 AndAlso mes <= 12 AndAlso year >= 1900 AndAlso year <= 2100 Then
                    ' The month is zero-padded, so 3 becomes "03".
                    Return year.ToString() & mes.ToString("00")
                End If
            End If
        End If

        ' No se pudo parsear
        Return ""
    End Function

    ''' <summary>
    ''' Convierte un período en formato YYYYMM a formato MES-AÑO legible
    ''' Ejemplo: 202512 -> "Diciembre-2025"
    ''' </summary>
    ''' <param name="yyyymm">Período en formato YYYYMM (6 dígitos)</param>
    ''' <returns>Período en formato MES-AÑO con nombre de mes en español</returns>
    Private Function YYYYMM_A_MesAnio(yyyymm As String) As String
        If String.IsNullOrEmpty(yyyymm) OrElse yyyymm.Length <> 6 Then
            Return ""
        End If

        Dim nombresMeses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio",
                                         "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

        Dim anio As String = yyyymm.Substring(0, 4)
        Dim mesStr As String = yyyymm.Substring(4, 2)

        ' Inputs come from NormalizarPeriodoA_YYYYMM_Static, so these two characters are digits.
        ' Any other input would make Parse throw.
        Dim mesNum As Integer = Integer.Parse(mesStr)

        If mesNum < 1 OrElse mesNum > 12 Then
            Return ""
        End If

        ' "202403" gives "Marzo-2024".
        Return nombresMeses(mesNum - 1) & "-" & anio
    End Function

    ''' <summary>
    ''' Marca los períodos detectados en el combo de selección múltiple
    ''' Utiliza el objeto PeriodoComboItem para encontrar y marcar los períodos correctos
    ''' </summary>
    ''' <param name="periodosYYYYMM">Lista de períodos a marcar en formato YYYYMM</param>
    Private Sub MarcarPeriodosEnCombo(periodosYYYYMM As List(Of String))
        ' Desmarcar todos primero
        For Each item As CheckedListBoxItem In cbPeriodo.Properties.Items
            ' Everything is unchecked first, so the result is exactly the detected set within the
            ' combo's range.
            item.CheckState = CheckState.Unchecked
        Next

        ' Marcar los encontrados por comparación YYYYMM
        For Each periodo In periodosYYYYMM
            ' Buscar el item que corresponde al período YYYYMM
            For Each item As CheckedListBoxItem In cbPeriodo.Properties.Items
                ' Obtener el objeto PeriodoComboItem asociado
                Dim periodoItem As PeriodoComboItem = TryCast(DirectCast(item, ListBoxItem).Value, PeriodoComboItem)

                If periodoItem IsNot Nothing Then
                    ' Convertir el período a YYYYMM para comparar
                    Dim yyyymmItem As String = periodoItem.Anio.ToString() & periodoItem.Mes.ToString("00")

                    ' Si coincide, marcar el item
                    If yyyymmItem = periodo Then
                        ' Anio 2024 and Mes 3 compare as "202403".
                        item.CheckState = CheckState.Checked
                        ' Exit For leaves only the inner loop, so each period matches at most one
                        ' item.
                        Exit For
                    End If
                End If
            Next
        Next

        ' Sincronizar el combo después de marcar los items
        cbPeriodo.RefreshEditValue()
        ' The edit value and text are refreshed from the item states above because the save step
        ' parses cbPeriodo.Text.
        cbPeriodo.Refresh()
    End Sub

    ''' <summary>
    ''' Carga la información del archivo de carga para su visualización 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>

    Private Sub btnImportarDatos_Click(sender As Object, e As EventArgs) Handles btnImportarDatos.Click
        Dim strNombreFuente As String = String.Empty
        Dim strcodigoFuente As String = String.Empty
        Dim strAnioDataProcesamiento As String = String.Empty
        Dim strMesDataProcesamiento As String = String.Empty
        Dim strNombreDistribuidor As String = String.Empty
        Dim bolSobreEscribeInformacion As Boolean = False
        Dim intCantRegistros As Integer = 0
        Dim mensajeInf As String = String.Empty
        Dim sw As DateTime = DateTime.Now
        Dim periodosSeleccionados As List(Of String)

        Try

            'validaciones pertinentes
            If beArchivo.Text = String.Empty Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "El archivo no ha sido seleccionado.", String.Empty, "Alerta")
                Exit Sub
            ElseIf txtDelimiter.Text = "\""" OrElse (String.IsNullOrEmpty(txtDelimiter.Text) AndAlso strFormat <> FORMATO_TAB) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Delimitador no válido! No puede dejar en blanco ni tampoco usar (\"") como delimitador.", String.Empty, "Alerta")
                Exit Sub
            End If


            ' Validar que se haya seleccionado una fuente de información
            Dim fuenteItem As FuenteComboItem = TryCast(cbFuenteInformacion.SelectedItem, FuenteComboItem)
            ' The placeholder, or no selection at all, stops the preview.
            If fuenteItem Is Nothing OrElse String.IsNullOrEmpty(fuenteItem.Codigo) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Seleccione correctamente el tipo de información que va a procesar [Tipo de Información a Cargar]", String.Empty, "Alerta")
                Me.cbFuenteInformacion.Focus()
                Exit Sub
            End If

            strcodigoFuente = fuenteItem.Codigo.ToUpper()
            strNombreFuente = fuenteItem.NombreFuente

            ' Verificar si el tipo de información requiere selección de períodos
            ' Estos son los tipos que tienen el botón "Detectar períodos" habilitado
            Dim fuentesConBoton As String() = {"RX", "MDO"}
            ' This list must match fuentesConBoton in ConfigurarCamposFecha.
            Dim tiposQueRequierenPeriodos As Boolean = fuentesConBoton.Contains(strcodigoFuente)

            ' Si el tipo de carga requiere períodos, validar que se hayan seleccionado
            periodosSeleccionados = New List(Of String)()

            If tiposQueRequierenPeriodos Then

                ' Obtener los períodos seleccionados del combo de selección múltiple
                For Each periodo As Object In cbPeriodo.Properties.Items.GetCheckedValues()
                    ' The checked values are PeriodoComboItem objects, so each string is
                    ' "Mes-Anio", e.g. "Marzo-2024".
                    periodosSeleccionados.Add(periodo.ToString().Trim())
                Next

                If periodosSeleccionados.Count = 0 Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Debe seleccionar al menos un período para este tipo de auditoría.", String.Empty, "Alerta")
                    Me.cbPeriodo.BackColor = estableceFocoComponenteCallToActionP360()
                    Me.cbPeriodo.Focus()
                    Exit Sub
                End If

                ' ========== AUTO-ACTIVACIÓN DE CARGA INCREMENTAL POR PERÍODOS ==========
                bolSobreEscribeInformacion = CheckEdit_adicionarInformacion.Checked

                ' More than one period always accumulates. A single period follows the checkbox.
                If periodosSeleccionados.Count > 1 Then
                    ' CARGA MASIVA DETECTADA: Forzar carga incremental
                    bolSobreEscribeInformacion = True
                End If
                ' ========== FIN AUTO-ACTIVACIÓN ==========

                ' Confirmar con el usuario la carga masiva de varios períodos
                If periodosSeleccionados.Count > 1 Then
                    Dim mensajeConfirmacion As String = $"ATENCIÓN: Está a punto de realizar una CARGA MASIVA de {periodosSeleccionados.Count} periodos." & vbCrLf & vbCrLf &
                        "El proceso habitual es cargar UN SOLO PERIODO correspondiente al mes más reciente de la auditoría." & vbCrLf & vbCrLf &
                        "Una carga masiva implica:" & vbCrLf &
                        "   • Mayor tiempo de procesamiento" & vbCrLf &
                        "   • Mayor consumo de recursos del sistema" & vbCrLf &
                        "   • Posible sobrescritura de datos históricos" & vbCrLf & vbCrLf &
                        $"¿Está seguro que desea continuar con la carga de los {periodosSeleccionados.Count} periodos seleccionados?"

                    ' No is the default button, so pressing Enter cancels the mass load.
                    Dim respuesta As DialogResult = XtraMessageBox.Show(mensajeConfirmacion, "Confirmación de Carga Masiva",
                                                                        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                    If respuesta = DialogResult.No Then
                        Me.cbPeriodo.BackColor = estableceFocoComponenteCallToActionP360()
                        Me.cbPeriodo.Focus()
                        Me.cbPeriodo.ShowPopup()
                        Exit Sub
                    End If
                End If

            Else
                ' Si el tipo de carga NO requiere períodos, usar el checkbox "Adicionar información"
                bolSobreEscribeInformacion = CheckEdit_adicionarInformacion.Checked
            End If

            If strcodigoFuente = "SELLOUT_STOCK" Then

                If String.IsNullOrEmpty(cbDistribuidor.Text) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Seleccione correctamente el tipo de información que va a procesar <Distribuidor>", String.Empty, "Alerta")
                    Me.cbDistribuidor.Focus()
                    Exit Sub
                Else
                    ' The name comes from the selected list entry, not from the typed text.
                    strNombreDistribuidor = cbDistribuidor.Items.Item(cbDistribuidor.SelectedIndex).ToString()
                End If

            End If

            ' Para fuentes genéricas, validar selección de períodos si es requerido
            If fuenteItem.TieneFiltroPeriodo AndAlso tiposQueRequierenPeriodos Then
                If cbPeriodo.Properties.Items.GetCheckedValues().Count = 0 Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Seleccione uno o más períodos para la carga de la información de auditoría.", String.Empty, "Alerta")
                    Me.cbPeriodo.Focus()
                    Exit Sub
                End If
            End If


            ' Parsear e ordenar períodos si es necesario
            Dim listaPeriodosParaProcesamiento As List(Of PeriodoInfoGlobal)
            If tiposQueRequierenPeriodos AndAlso periodosSeleccionados.Count > 0 Then
                listaPeriodosParaProcesamiento = ParsearYOrdenarPeriodosGlobal(periodosSeleccionados)
            Else
                listaPeriodosParaProcesamiento = New List(Of PeriodoInfoGlobal)()
            End If

            'revisamos si debemos sobreescribir o no la información acumulada
            If Not bolSobreEscribeInformacion Then

                ' Replace mode drops the previous preview before reading.
                If dataTableInformacionCargaP360Integral IsNot Nothing Then
                    dataTableInformacionCargaP360Integral.Clear()
                    dataTableInformacionCargaP360Integral.Dispose()
                End If
                dataTableInformacionCargaP360Integral = Nothing
            Else
                'Si no existe ningun datatable cargado lo creamos
                If dataTableInformacionCargaP360Integral Is Nothing Then
                    ' Accumulate mode keeps earlier rows. An empty table is created only on the
                    ' first load.
                    dataTableInformacionCargaP360Integral = New DataTable()
                End If
            End If

            'ajustamos el procesamiento de la info dependiendo del formato de entrada.
            abrirP360WaitForm("Subiendo contenido de archivo para previsualizar Información...")

            ' NOTA: dataTableInformacionCargaP360Integral se ACUMULA durante el proceso (no se sobreescribe)
            ' Procesar cada período seleccionado y acumular en el DataTable final
            If tiposQueRequierenPeriodos AndAlso listaPeriodosParaProcesamiento.Count > 0 Then
                ' The whole file is read once per period, with that period's year and month passed
                ' to the reader.
                For Each periodoInfo In listaPeriodosParaProcesamiento
                    strMesDataProcesamiento = periodoInfo.NombreMesDataProcesamiento
                    strAnioDataProcesamiento = CStr(periodoInfo.AnioDataProcesamiento)

                    ' Establecer el título de la ventana wait mostrando el proceso en curso
                    establecertituloP360WaitForm("Previsualizando período: " & periodoInfo.Original & " ...")

                    ' Leer archivo para este período
                    dataTableInformacionCargaP360Parcial = New DataTable()
                    ' DataTable.Merge without a primary key appends rows and adds any columns the
                    ' accumulated table lacks.
                    dataTableInformacionCargaP360Parcial = leeInformacionycreatablaDesdeArchivo(strNombreFuente, strAnioDataProcesamiento, strMesDataProcesamiento, strNombreDistribuidor, strFileName, strCarpeta, bolColName, strFormat)

                    ' ACUMULAR información de todos los períodos en dataTableInformacionCargaP360Integral
                    If bolSobreEscribeInformacion Then
                        ' Modo "Adicionar información" está ACTIVADO - Acumular sin sobrescribir
                        If dataTableInformacionCargaP360Integral Is Nothing OrElse dataTableInformacionCargaP360Integral.Columns.Count = 0 Then
                            ' Si aún no hay información cargada, copiar todo (primera carga del período)
                            dataTableInformacionCargaP360Integral = dataTableInformacionCargaP360Parcial.Copy
                        Else
                            ' Si ya hay información cargada, hacer Merge (adicionar los registros nuevos)
                            dataTableInformacionCargaP360Integral.Merge(dataTableInformacionCargaP360Parcial)
                        End If
                    Else
                        ' Modo "Adicionar información" está DESACTIVADO - Sobrescribir (reemplazar completamente)
                        dataTableInformacionCargaP360Integral = dataTableInformacionCargaP360Parcial.Copy
                    End If

                    'Liberamos el dataTable parcial entre iteraciones
                    dataTableInformacionCargaP360Parcial = Nothing
                Next
            Else
                ' Para fuentes genéricas o sin períodos, leer normalmente
                establecertituloP360WaitForm("Previsualizando información ...")

                ' strAnioDataProcesamiento and strMesDataProcesamiento are still empty in this
                ' branch.
                dataTableInformacionCargaP360Parcial = New DataTable()
                dataTableInformacionCargaP360Parcial = leeInformacionycreatablaDesdeArchivo(strNombreFuente, strAnioDataProcesamiento, strMesDataProcesamiento, strNombreDistribuidor, strFileName, strCarpeta, bolColName, strFormat)


                ' ACUMULAR información en dataTableInformacionCargaP360Integral
                If bolSobreEscribeInformacion Then
                    ' Modo "Adicionar información" está ACTIVADO - Acumular sin sobrescribir
                    If dataTableInformacionCargaP360Integral Is Nothing OrElse dataTableInformacionCargaP360Integral.Columns.Count = 0 Then
                        ' Si aún no hay información cargada, copiar todo (primera carga)
                        dataTableInformacionCargaP360Integral = dataTableInformacionCargaP360Parcial.Copy
                    Else
                        ' Si ya hay información cargada, hacer Merge (adicionar los registros nuevos)

                        dataTableInformacionCargaP360Integral.Merge(dataTableInformacionCargaP360Parcial)
                    End If
                Else
                    ' Modo "Adicionar información" está DESACTIVADO - Sobrescribir (reemplazar completamente)
                    dataTableInformacionCargaP360Integral = dataTableInformacionCargaP360Parcial.Copy
                End If

                'Liberamos el dataTable parcial
                dataTableInformacionCargaP360Parcial = Nothing
            End If

            'cuantificamos la cantidad de registros leídos del dataTable
            intCantRegistros = 0
            If dataTableInformacionCargaP360Integral IsNot Nothing Then
                intCantRegistros = dataTableInformacionCargaP360Integral.Rows.Count
            End If
            ' With zero rows, the grid keeps its previous binding and the wait form stays open
            ' until the Finally closes it.
            If intCantRegistros = 0 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionVisualizacion, "El archivo que está cargando está vacío o no tiene datos para el período seleccionado, por favor revíselo o seleccione correctamente el período.", String.Empty, "alerta")
                Me.cbPeriodo.BackColor = estableceFocoComponenteCallToActionP360()
            Else

                ' limpiamos completamente el gridcontrol
                GridViewPrevisualizaCargas.Columns.Clear()
                ' The columns are cleared and the source unbound before rebinding, so the grid
                ' builds columns for the new table's schema.
                GridControlPrevisualizaCargas.DataSource = Nothing

                'Visualizamos el dataTable de información sobre el DataGrid
                GridControlPrevisualizaCargas.DataSource = dataTableInformacionCargaP360Integral
                GridControlPrevisualizaCargas.RefreshDataSource()

                Dim swLectura As DateTime = DateTime.Now
                Dim tiempoVisualizacionGrid As String = (swLectura - sw).ToString
                ' The elapsed time covers validation, reading and binding, e.g.
                ' "00:00:03.5000000".
                lbl_registrosPrevisualizados.Text = intCantRegistros & " registros visualizados, en: " & tiempoVisualizacionGrid & ". " & "(Path: " & strCarpeta & strFileName & ")"
                lbl_registrosGrabados.Text = " Procesados en: "

                cerrarP360WaitForm()

                ' The call-to-action style moves to the save button now that rows exist.
                estableceFocoBotonCallToActionP360(arreglodeBotonesaQuitarFoto, Me.btnGrabarInformacion)

                mensajeInf = "El proceso de previsualización de Información para: " & strNombreFuente & " ha finalizado"
                ' This is shown after every successful preview so the next file can be added to
                ' this one.
                CheckEdit_adicionarInformacion.Visible = True
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, mensajeInf, String.Empty, "Informacion")

            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' This is set only when an exception interrupted a read; normal paths have already set
            ' it to Nothing.
            If dataTableInformacionCargaP360Parcial IsNot Nothing Then
                ' Devolvemos recursos adquiridos.
                dataTableInformacionCargaP360Parcial.Dispose()
            End If


            cerrarP360WaitForm()
        End Try

    End Sub

#End Region

End Class
