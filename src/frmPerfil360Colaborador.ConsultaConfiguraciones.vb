Imports DevExpress.DashboardCommon.Native
Imports DevExpress.XtraEditors
Imports SpreadsheetCommandId = DevExpress.XtraSpreadsheet.Commands.SpreadsheetCommandId
Partial Public Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the form on one profile passed as a data row. v_modalidad must be set first, because
    ''' preparaInformacionGeneralFuncionalidad reads it to pick the row's column names, and the
    ''' collaborator load reads it too.
    ''' </summary>
    Public Sub Show(ByVal registroColaboradorOrigen As DataRow, ByVal v_ModalidadP360 As String)
        Try
            v_modalidad = v_ModalidadP360
            'cargar datos generales de la funcionalidad
            preparaInformacionGeneralFuncionalidad(registroColaboradorOrigen)
            'fin cargar datos generales de la funcionalidad

            'halar los datos del encabezado de perfil, segmentos competitivos, zonas de visita o poblaciones
            'pesos porcentuales de representacion, fichero medico, bricks y pesos relativos de comision
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then 'colaborador operativo
                ' Type 1 loads by collaborator and type 2 by supervisor. Any other type code
                ' leaves every grid as it was. The type comes from the database lookup in
                ' preparaInformacionGeneralFuncionalidad, not from the row.
                consultaConfiguracionesdeAsignacionesparaColaboradorBase(v_CodColaboradoroSupervisorOrigen)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then 'supervisor
                consultaConfiguracionesdeAsignacionesparaSupervisorBase(v_CodColaboradoroSupervisorOrigen)
            End If
            ' This overload passes False. The other Show passes True after loading the
            ' collaborator list.
            habilitaOpcionesModoHeredarPerfilColaborador360(False)

            MyBase.Show()
            ' Lets pending messages run so the form is drawn before the caller continues.
            Application.DoEvents()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            ' The wait form is closed on every exit path. The load methods also close it in their
            ' own Finally blocks.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form with no origin chosen. Only the collaborator list is loaded, for picking the
    ''' profile to copy from. The version fields are not prepared here.
    ''' </summary>
    Public Sub Show(ByVal v_ModalidadP360 As String)
        Try
            v_modalidad = v_ModalidadP360
            'habilita seccion para seleccion del colaborador a heredar la info
            'carga listado de colaboradores en la comandera del wizard
            V_APP_COLABORADOR360_PERFILTableAdapter.FillSoloColaboradores(DS_V_APP_COLABORADOR360_PERFIL.V_APP_COLABORADOR360_PERFIL)
            ' True switches the form to inherit mode.
            habilitaOpcionesModoHeredarPerfilColaborador360(True)

            MyBase.Show()
            Application.DoEvents()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every grid for an operative collaborator using the year and month fields set by
    ''' preparaInformacionGeneralFuncionalidad or by the version combos, so those must be set first.
    ''' Each Fill passes year before month. The first failing Fill stops the rest, and the grids
    ''' after it keep their earlier rows.
    ''' </summary>
    Public Sub consultaConfiguracionesdeAsignacionesparaColaboradorBase(ByVal p_codColab As String)
        Try
            ' The header table is refilled only when viewing a profile. In other modes it keeps
            ' the rows loaded before, such as the collaborator list from the inherit-mode Show.
            If v_modalidad = "VISUALIZAR PERFIL" Then
                V_APP_COLABORADOR360_PERFILTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_PERFIL.V_APP_COLABORADOR360_PERFIL, p_codColab)
            End If
            V_APP_COLABORADOR360_SEGMENTOSTableAdapter.FillByColab(Me.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS, p_codColab, v_anioSegmentosCompetitivos, v_mesSegmentosCompetitivos)
            V_APP_COLABORADOR360_POBLACIONESTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_POBLACIONES.V_APP_COLABORADOR360_POBLACIONES, p_codColab, v_anioZonasVisita, v_mesZonasVisita)
            ' The physician file is filtered by a version code, not by a year and month pair.
            V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_FICHEROMEDICO.V_APP_COLABORADOR360_FICHEROMEDICO, p_codColab, vg_codigo_fichero_medico_version_vigente)
            V_APP_COLABORADOR360_BRICKSTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_BRICKS.V_APP_COLABORADOR360_BRICKS, p_codColab, v_anioBricks, v_mesBricks)
            V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONES, p_codColab, v_anioPesosComisiones, v_mesPesosComisiones)
            V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.V_APP_COLABORADOR360_PESOSREPRESENTACION, p_codColab, v_anioPesosRepresentacion, v_mesPesosRepresentacion)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same loads as the collaborator version through the FillBySup queries. Here the
    ''' header is always refilled, whatever the mode.
    ''' </summary>
    Public Sub consultaConfiguracionesdeAsignacionesparaSupervisorBase(ByVal p_codSup As String)
        Try
            V_APP_COLABORADOR360_PERFILTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_PERFIL.V_APP_COLABORADOR360_PERFIL, p_codSup)
            V_APP_COLABORADOR360_SEGMENTOSTableAdapter.FillBySup(Me.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS, p_codSup, v_anioSegmentosCompetitivos, v_mesSegmentosCompetitivos)
            V_APP_COLABORADOR360_POBLACIONESTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_POBLACIONES.V_APP_COLABORADOR360_POBLACIONES, p_codSup, v_anioZonasVisita, v_mesZonasVisita)
            V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_FICHEROMEDICO.V_APP_COLABORADOR360_FICHEROMEDICO, p_codSup, vg_codigo_fichero_medico_version_vigente)
            V_APP_COLABORADOR360_BRICKSTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_BRICKS.V_APP_COLABORADOR360_BRICKS, p_codSup, v_anioBricks, v_mesBricks)
            V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONES, p_codSup, v_anioPesosComisiones, v_mesPesosComisiones)
            V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.V_APP_COLABORADOR360_PESOSREPRESENTACION, p_codSup, v_anioPesosRepresentacion, v_mesPesosRepresentacion)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the origin from the row, then the current month-year versions from the system
    ''' parameters. It then sets both the combos and the year and month fields that the loads use.
    ''' Any error is passed on to the caller, so fields assigned after the failing step keep their
    ''' previous values.
    ''' </summary>
    Public Sub preparaInformacionGeneralFuncionalidad(ByVal registroColaboradorOrigen As DataRow)
        Try
            'En este punto se consultan los parametros asociados al mes en curso para determinar la versión 
            'de configuraciones a presentar por parte de la app, portal o sistema Pharma360 (Modulo Comercial)

            'identificacion del colaborador origen
            If v_modalidad = "HEREDAR CONFIGURACION" Then 'visualizacion en modo de heredar configuraciones de un colaborador origen sobre un destino
                ' In inherit mode the row uses COD_FUNCION_COLABORADOR and COLABORADOR. In view
                ' mode it uses COD_FUNCION and NOMBRE. Any other mode leaves the origin fields
                ' unchanged.
                v_CodColaboradoroSupervisorOrigen = registroColaboradorOrigen.Item("COD_COLAB")
                v_CodFuncionColaboradoroSupervisorOrigen = registroColaboradorOrigen.Item("COD_FUNCION_COLABORADOR")
                v_NombreColaboradoroSupervisorOrigen = registroColaboradorOrigen.Item("COLABORADOR")
                ' The type is read from the database, not from the row, and it decides between
                ' collaborator and supervisor queries in Show.
                v_CodTipoColaboradoroSupervisorOrigen = DB_ObtenerTipoColaborador(v_CodColaboradoroSupervisorOrigen)
            ElseIf v_modalidad = "VISUALIZAR PERFIL" Then 'visualizacion en modo de perfil de colaborador de ventas
                v_CodColaboradoroSupervisorOrigen = registroColaboradorOrigen.Item("COD_COLAB")
                v_CodFuncionColaboradoroSupervisorOrigen = registroColaboradorOrigen.Item("COD_FUNCION")
                v_NombreColaboradoroSupervisorOrigen = registroColaboradorOrigen.Item("NOMBRE")
                v_CodTipoColaboradoroSupervisorOrigen = DB_ObtenerTipoColaborador(v_CodColaboradoroSupervisorOrigen)
            End If
            'fin identificacion del colaborador origen

            'en esta parte se consulta los parametros sobre la vigencia en curso de los diversos elementos a mostrar en el formulario
            Dim dict_ConsultaVigencia As Dictionary(Of String, String)

            'FECHAS AÑO_MES VERSION DE CONFIGURACION EN CURSO CONSULTADAS EN TABLA APP_PARAMETROS_APP
            dict_ConsultaVigencia = getParametrosSistemaDB({"MES_SEGMENTOS_X_COLABORADOR_VIGENTE",
                                                            "ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE",
                                                            "MES_POBLACIONES_X_COLABORADOR_VIGENTE",
                                                            "ANIO_POBLACIONES_X_COLABORADOR_VIGENTE",
                                                            "MES_BRICKS_X_COLABORADOR_VIGENTE",
                                                            "ANIO_BRICKS_X_COLABORADOR_VIGENTE",
                                                            "MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE",
                                                            "ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE",
                                                            "MES_PESOS_TABLA_COMISIONES_VIGENTE",
                                                            "ANIO_PESOS_TABLA_COMISIONES_VIGENTE"})

            ' Each version string is month, hyphen, year: month "3" and year "2024" give "3-2024",
            ' the same form the combos list. A key missing from the dictionary throws and ends the
            ' method here.
            vg_segmentos_competitivos_version_vigente_por_colaborador = dict_ConsultaVigencia("MES_SEGMENTOS_X_COLABORADOR_VIGENTE") & "-" & dict_ConsultaVigencia("ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE")
            vg_regiones_visita_version_vigente_por_colaborador = dict_ConsultaVigencia("MES_POBLACIONES_X_COLABORADOR_VIGENTE") & "-" & dict_ConsultaVigencia("ANIO_POBLACIONES_X_COLABORADOR_VIGENTE")
            vg_bricks_version_vigente_por_colaborador = dict_ConsultaVigencia("MES_BRICKS_X_COLABORADOR_VIGENTE") & "-" & dict_ConsultaVigencia("ANIO_BRICKS_X_COLABORADOR_VIGENTE")
            vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador = dict_ConsultaVigencia("MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE") & "-" & dict_ConsultaVigencia("ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE")
            vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador = dict_ConsultaVigencia("MES_PESOS_TABLA_COMISIONES_VIGENTE") & "-" & dict_ConsultaVigencia("ANIO_PESOS_TABLA_COMISIONES_VIGENTE")

            'LLENADO DE SELECTORES DEL FORMULARIO ASOCIADO A LAS VERSIONES DISPONIBLES DE LAS DIFERENTES ENTIDADES AQUI PRESENTADAS
            'version de segmentos competitivos
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionSegmentosCompetitivos, "ddd.T_SEGMENTOSXCOLABORADOR")
            'version de zonas visita o poblaciones
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionZonasVisita, "T_POBLACIONXREPRESXVISITA")
            'version de los porcentajes de distribucion de segmentos por poblacion
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionPesosRepresentacion, "dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION")
            'version de los pesos relativos de rubros de incentivo por segmento asignado al colaborador
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionPesosComisiones, "incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")
            'version del fichero medico
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionFicheroMedico, "prescr.T_CRUCE_FICHERO")
            'version de los bricks
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionBricks, "ddd.T_BRICK_REP_SEG")
            'FIN LLENADO DE SELECTORES DEL FORMULARIO ASOCIADO A LAS VERSIONES DISPONIBLES DE LAS DIFERENTES ENTIDADES AQUI PRESENTADAS

            'colocacion de la cadena de texto sobre mes declarada en parametros de vigencia como la visualizada en el combo de seleccion de vigencia
            cmbversionSegmentosCompetitivos.Text = vg_segmentos_competitivos_version_vigente_por_colaborador 'colaborador
            ' Setting Text to a value that matches a list item selects that item, so the combo's
            ' SelectedIndexChanged handler runs and reloads its grid before the year and month
            ' fields below are set.
            cmbversionZonasVisita.Text = vg_regiones_visita_version_vigente_por_colaborador
            cmbversionPesosRepresentacion.Text = vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador
            cmbversionPesosComisiones.Text = vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador
            ' The physician file combo shows the version code itself, not a month-year string.
            cmbversionFicheroMedico.Text = vg_codigo_fichero_medico_version_vigente
            cmbversionBricks.Text = vg_bricks_version_vigente_por_colaborador

            'asignacion de variables globales de años y meses separados de los combos correspondientes para llamada de procedimientos
            Dim index As Integer
            'segmentos por colaborador
            index = vg_segmentos_competitivos_version_vigente_por_colaborador.IndexOf("-")
            ' The split is on the first hyphen, so "3-2024" gives month "3" and year "2024". With
            ' no hyphen, IndexOf returns -1 and Substring throws, and every field after this point
            ' keeps its old value.
            v_mesSegmentosCompetitivos = vg_segmentos_competitivos_version_vigente_por_colaborador.Substring(0, index)
            v_anioSegmentosCompetitivos = vg_segmentos_competitivos_version_vigente_por_colaborador.Substring(index + 1)

            'zonas de visita o poblaciones
            index = vg_regiones_visita_version_vigente_por_colaborador.IndexOf("-")
            v_mesZonasVisita = vg_regiones_visita_version_vigente_por_colaborador.Substring(0, index)
            v_anioZonasVisita = vg_regiones_visita_version_vigente_por_colaborador.Substring(index + 1)

            'configuracion de pesos porcentuales de representacion de segmentos
            index = vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador.IndexOf("-")
            v_mesPesosRepresentacion = vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador.Substring(0, index)
            v_anioPesosRepresentacion = vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador.Substring(index + 1)

            'configuracion de pesos relativos de rubros de comision (bonos) para cada segmento de los arriba mencionados
            index = vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador.IndexOf("-")
            v_mesPesosComisiones = vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador.Substring(0, index)
            v_anioPesosComisiones = vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador.Substring(index + 1)

            'bricks
            index = vg_bricks_version_vigente_por_colaborador.IndexOf("-")
            v_mesBricks = vg_bricks_version_vigente_por_colaborador.Substring(0, index)
            v_anioBricks = vg_bricks_version_vigente_por_colaborador.Substring(index + 1)
            'finalizacion de la asignacion de variables globales de años y meses separados de los combos correspondientes para llamada de procedimientos
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the segments grid for the selected month-year version. The origin and destination
    ''' version strings both take the combo text before the split, so they change even when the
    ''' split throws. The query is chosen by the type code, as in Show (1 collaborator, 2
    ''' supervisor), whatever the function code.
    ''' </summary>
    Private Sub cmbversionSegmentosCompetitivos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversionSegmentosCompetitivos.SelectedIndexChanged
        Try
            Dim v_IndexSeparador As Integer
            'asignacion de variables globales de años y meses separados de los combos correspondientes para llamada de procedimientos
            v_IndexSeparador = cmbversionSegmentosCompetitivos.Text.IndexOf("-")
            v_cadenaVersionesSegmentosxColaboradorOrigen = cmbversionSegmentosCompetitivos.Text
            v_cadenaVersionesSegmentosxColaboradorDestino = cmbversionSegmentosCompetitivos.Text
            'mes vigente establecido al combo status
            'anio vigente establecido al combo status
            v_mesSegmentosCompetitivos = cmbversionSegmentosCompetitivos.Text.Substring(0, v_IndexSeparador)
            v_anioSegmentosCompetitivos = cmbversionSegmentosCompetitivos.Text.Substring(v_IndexSeparador + 1)
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then 'colaborador operativo
                Me.V_APP_COLABORADOR360_SEGMENTOSTableAdapter.FillByColab(Me.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS, v_CodColaboradoroSupervisorOrigen, v_anioSegmentosCompetitivos, v_mesSegmentosCompetitivos)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then 'supervisor
                Me.V_APP_COLABORADOR360_SEGMENTOSTableAdapter.FillBySup(Me.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS, v_CodColaboradoroSupervisorOrigen, v_anioSegmentosCompetitivos, v_mesSegmentosCompetitivos)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the representation weights. A text without a hyphen throws in
    ''' Substring, and the Catch reports it and leaves the grid as it was.
    ''' </summary>
    Private Sub cmbversionPesosRepresentacion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversionPesosRepresentacion.SelectedIndexChanged
        Try
            Dim v_IndexSeparador As Integer
            'asignacion de variables globales de años y meses separados de los combos correspondientes para llamada de procedimientos
            v_IndexSeparador = cmbversionPesosRepresentacion.Text.IndexOf("-")
            v_cadenaVersionesPesosRepresentacionVentasOrigen = cmbversionPesosRepresentacion.Text
            v_cadenaVersionesPesosRepresentacionVentasDestino = cmbversionPesosRepresentacion.Text
            'mes vigente establecido al combo status
            'anio vigente establecido al combo status
            v_mesPesosRepresentacion = cmbversionPesosRepresentacion.Text.Substring(0, v_IndexSeparador)
            v_anioPesosRepresentacion = cmbversionPesosRepresentacion.Text.Substring(v_IndexSeparador + 1)
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then 'colaborador operativo
                V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter.FillByColab(Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.V_APP_COLABORADOR360_PESOSREPRESENTACION,
                                                       v_CodColaboradoroSupervisorOrigen, v_anioPesosRepresentacion, v_mesPesosRepresentacion)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then 'supervisor
                V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter.FillBySup(Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.V_APP_COLABORADOR360_PESOSREPRESENTACION,
                                                       v_CodColaboradoroSupervisorOrigen, v_anioPesosRepresentacion, v_mesPesosRepresentacion)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the commission weights. The year and month fields are set here
    ''' before the Fill reads them.
    ''' </summary>
    Private Sub cmbversionPesosComisiones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversionPesosComisiones.SelectedIndexChanged
        Try
            Dim v_IndexSeparador As Integer
            'asignacion de variables globales de años y meses separados de los combos correspondientes para llamada de procedimientos
            v_IndexSeparador = cmbversionPesosComisiones.Text.IndexOf("-")
            v_cadenaVersionesPesosComisionesOrigen = cmbversionPesosComisiones.Text
            v_cadenaVersionesPesosComisionesDestino = cmbversionPesosComisiones.Text
            'mes vigente establecido al combo status
            'anio vigente establecido al combo status
            v_mesPesosComisiones = cmbversionPesosComisiones.Text.Substring(0, v_IndexSeparador)
            v_anioPesosComisiones = cmbversionPesosComisiones.Text.Substring(v_IndexSeparador + 1)
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then 'colaborador operativo
                V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter.FillByColab(Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONES,
                                                       v_CodColaboradoroSupervisorOrigen, v_anioPesosComisiones, v_mesPesosComisiones)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then 'supervisor
                V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter.FillBySup(Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONES,
                                                       v_CodColaboradoroSupervisorOrigen, v_anioPesosComisiones, v_mesPesosComisiones)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the bricks. Both version strings are updated before the split,
    ''' whatever the outcome of the reload.
    ''' </summary>
    Private Sub cmbversionBricks_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversionBricks.SelectedIndexChanged
        Try
            Dim v_IndexSeparador As Integer
            'asignacion de variables globales de años y meses separados de los combos correspondientes para llamada de procedimientos
            v_IndexSeparador = cmbversionBricks.Text.IndexOf("-")
            v_cadenaVersionesBricksOrigen = cmbversionBricks.Text
            v_cadenaVersionesBricksDestino = cmbversionBricks.Text
            'mes vigente establecido al combo status
            'anio vigente establecido al combo status
            v_mesBricks = cmbversionBricks.Text.Substring(0, v_IndexSeparador)
            v_anioBricks = cmbversionBricks.Text.Substring(v_IndexSeparador + 1)
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then 'colaborador operativo
                V_APP_COLABORADOR360_BRICKSTableAdapter.FillByColab(Me.DS_V_APP_COLABORADOR360_BRICKS.V_APP_COLABORADOR360_BRICKS,
                                                       v_CodColaboradoroSupervisorOrigen, v_anioBricks, v_mesBricks)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then 'supervisor
                V_APP_COLABORADOR360_BRICKSTableAdapter.FillBySup(Me.DS_V_APP_COLABORADOR360_BRICKS.V_APP_COLABORADOR360_BRICKS,
                                                       v_CodColaboradoroSupervisorOrigen, v_anioBricks, v_mesBricks)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        End Try
    End Sub

End Class
