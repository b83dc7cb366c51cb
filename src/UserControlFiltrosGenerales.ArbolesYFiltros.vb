' Drives the filter panel of this user control. CargaDatosArbolesComunes fills the sales-force,
' competitive-segment and geographic hierarchies, and HabilitaArbolesEspecificos fills the date
' hierarchy for the chosen process key and decides which trees and options are shown. Each
' optional tree has a check box whose handler keeps the tree's Enabled state and a v_Filtrax flag
' in step. ejecutaFiltroCubosInformacion reads those flags, expands every selected node into
' itself plus its descendants through SelectChildren, and writes the codes into a fresh filter
' table tagged with one id. It then applies month thresholds that may warn, force consolidated
' grouping, ask for confirmation or return Nothing.
Imports System.Collections.Generic
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Newtonsoft.Json.Linq

Partial Public Class UserControlFiltrosGenerales
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Exposes the filter table that ejecutaFiltroCubosInformacion rebuilds on every call; after a
    ''' blocked or cancelled run it holds Nothing, so readers must check for that before using it.
    ''' </summary>
    Public Property myTablaFiltros As DataTable
        '  tabla encargada de almacenar las condiciones mediante las cuales se filtraran las bases de datos
        Get
            Return (v_tablaFiltros)
        End Get
        Set(ByVal value As DataTable)
            v_tablaFiltros = value
        End Set
    End Property

    Public Property mytipoPlanaConsultar As String
        ' permite establecer si debe ejecutar las querys de la tabla fact_ventas o fact_rx
        ' factventas debe ser para todos los clientes excepto los de rx, donde la consulta debe ser a la tabla de rx en la cual se migrará toda la información completa, 
        ' adicionalmente se debe consultar fact_ventas a través de la aplicacion externa donde se ejecutará un hql que consumirá la información tanto de fact_ventas 
        ' y fact_rx subidas por el cliente
        Get
            Return v_tipoPlanaConsultar
        End Get
        Set(value As String)
            v_tipoPlanaConsultar = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by a field, but HabilitaArbolesEspecificos takes its process key as a parameter of
    ''' the same name, which hides this field inside that method, so the PHARMA360_MIX remap there
    ''' never reaches this property.
    ''' </summary>
    Public Property myProcesoaEjecutar As String
        ' informacion que hace referencia al tipo de componentes que dependen del cubo que se va a consultar ya que cada cubo cuenta con 
        ' componentes a los cuales se les debe filtrar informacion
        Get
            Return v_procesoaEjecutar
        End Get
        Set(value As String)
            v_procesoaEjecutar = value
        End Set
    End Property

    ''' <summary>
    ''' Written into the filter table as opcion_comparacion; ejecutaFiltroCubosInformacion replaces
    ''' an empty or Nothing value with "MTD" and stores that default back in the same field.
    ''' </summary>
    Public Property myOpcionComparacion As String
        Get
            Return v_opcionComparacion
        End Get
        Set(value As String)
            v_opcionComparacion = value
        End Set
    End Property

    Public Property mynombreDashboardaConsultar As String
        Get
            Return v_nombreDashboardaConsultar
        End Get
        Set(value As String)
            v_nombreDashboardaConsultar = value
        End Set
    End Property

    ''' <summary>
    ''' Overwritten from CheckEdit_AgruparCubos at the start of every ejecutaFiltroCubosInformacion
    ''' call, and forced to True there when many months are chosen without other filters, so a value
    ''' set through this property does not survive a filter run.
    ''' </summary>
    Public Property myAgruparCuboGerencial() As Boolean
        Get
            Return v_agruparCuboGerencial
        End Get
        Set(value As Boolean)
            v_agruparCuboGerencial = value
        End Set
    End Property

#Region "Rutinas Grales y especificas para la manipulacion de arboles y sus componentes"

    ''' <summary>
    ''' Appends, and never clears, the parent and then every descendant depth-first into the
    ''' caller's list. A descendant with children is added once, as the parent of the recursive
    ''' call. Recursion depth equals the depth of the subtree.
    ''' </summary>
    Public Sub SelectChildren(ByVal parent As Nodes.TreeListNode, listadoNodosSeleccionados As ArrayList)
        'rutina de apoyo que sirve para identificar 
        ' todos los nodes hijos de un padre
        Try
            ' The parent goes in before its children, so the list is in pre-order; a node that is
            ' selected itself and also lies under another selected node is added again, since
            ' nothing checks for duplicates.
            listadoNodosSeleccionados.Add(parent)
            For Each node As Nodes.TreeListNode In parent.Nodes
                If node.HasChildren Then
                    SelectChildren(node, listadoNodosSeleccionados)
                Else
                    listadoNodosSeleccionados.Add(node)
                End If
            Next node
        Catch ex As Exception
            ' Any failure, for example a Nothing list, is rethrown wrapped in the shared resource
            ' message with the original as inner exception.
            Throw New Exception(My.Resources.Resources.mensaje_errorEjecucionProceso, ex)
        End Try
    End Sub

    Private Sub TreeList_FechasEjecucionesProcesos_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeList_FechasEjecucionesProcesos.GetSelectImage
        Try
            ' FocusedNode is true only for the focused node, so only that node gets select image
            ' 0; every other node gets -1, which shows no select image. Any exception here is
            ' discarded.
            If e.FocusedNode Then
                e.NodeImageIndex = 0
            Else
                e.NodeImageIndex = -1
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TreeList_SegmentosCompetitivos_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeList_SegmentosCompetitivos.GetSelectImage
        Try
            ' Same focused-only select image rule as the date tree, applied to the
            ' competitive-segment tree.
            If e.FocusedNode Then
                e.NodeImageIndex = 0
            Else
                e.NodeImageIndex = -1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TreeList_EstructuraGeografica_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeList_EstructuraGeograficaPoblaciones.GetSelectImage
        Try
            ' Same focused-only select image rule, applied to the geographic tree.
            If e.FocusedNode Then
                e.NodeImageIndex = 0
            Else
                e.NodeImageIndex = -1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TreeList_EstructuraFuerzaVentas_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeList_EstructuraFuerzaVentas.GetSelectImage
        Try
            ' Same focused-only select image rule, applied to the sales-force tree.
            If e.FocusedNode Then
                e.NodeImageIndex = 0
            Else
                e.NodeImageIndex = -1
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Picks the state image from two columns of the node: cod_funcion 1 uses image 1 for male or
    ''' unknown and 2 for female, cod_funcion 2 uses 3 or 4, and any other code uses 5 whatever the
    ''' gender.
    ''' </summary>
    Private Sub TreeList_EstructuraFuerzaVentas_GetStateImage(sender As Object, e As GetStateImageEventArgs) Handles TreeList_EstructuraFuerzaVentas.GetStateImage

        Try
            Dim cod_funcion As Integer
            Dim nodo As DevExpress.XtraTreeList.Nodes.TreeListNode
            Dim genero As String
            nodo = e.Node
            ' CInt and CStr throw on a DBNull cell, so a row lacking either value ends in the
            ' wrapped exception below rather than getting a default image.
            cod_funcion = CInt(nodo.GetValue("cod_funcion"))
            ' Upper-casing makes "f" and "F" equal: cod_funcion 2 with genero "f" gives image 4.
            ' Any value other than M or F, such as an empty string, falls back to the male image.
            genero = CStr(nodo.GetValue("genero")).ToUpper()


            If cod_funcion = 1 Then
                If genero = "M" Then
                    e.NodeImageIndex = 1
                ElseIf genero = "F" Then
                    e.NodeImageIndex = 2
                Else
                    e.NodeImageIndex = 1
                End If
            ElseIf cod_funcion = 2 Then
                If genero = "M" Then
                    e.NodeImageIndex = 3
                ElseIf genero = "F" Then
                    e.NodeImageIndex = 4
                Else
                    e.NodeImageIndex = 3
                End If
            Else
                e.NodeImageIndex = 5
            End If
        Catch ex As Exception
            Throw New Exception(My.Resources.Resources.mensaje_errorEjecucionProceso, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Fills the three datasets that do not depend on the selected process. The sales-force data
    ''' uses FillByActivos, so only the rows that query returns are loaded. The date hierarchy is
    ''' filled separately in HabilitaArbolesEspecificos, because its query takes the process key.
    ''' </summary>
    Public Sub CargaDatosArbolesComunes()
        Try
            ' Llamada a la base de datos para obtener promotores y visitadores
            Me.V_PanelFuerzaVentasTableAdapter.FillByActivos(Me.DS_V_PanelFuerzaVentas.V_PanelFuerzaVentas)
            ' Llamada a la base de datos para obtener la jerarquia del segmento Competitivo
            Me.VAPP_JERARQUIASEGMENTOSCOMPETITIVOSTableAdapter.Fill(Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS.VAPP_JERARQUIASEGMENTOSCOMPETITIVOS)
            ' Llamada a la base de datos para obtener la estructura de cobertura geografica
            Me.VAPP_JERARQUIAGEOGRAFICATableAdapter.Fill(Me.DS_VAPP_JERARQUIAGEOGRAFICA.VAPP_JERARQUIAGEOGRAFICA)
        Catch ex As Exception
            Throw New Exception(My.Resources.Resources.mensaje_errorEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' First sets a baseline: every tree, its check box, the grouping box and the period options
    ''' follow v_boleana, while the plan-type combo and the dashboard slider take the opposite. The
    ''' process key then inverts parts of it. With True, FACT_RX hides only the geographic tree and
    ''' its box, DASHBOARDS_GERENCIALES hides every tree and shows only the slider, and unknown keys
    ''' keep the baseline.
    ''' </summary>
    Private Sub HabilitaArbolesEspecificos(v_procesoaEjecutar As String, v_boleana As Boolean)
        Try
            ' Clears any chosen period-comparison option each time the layout is switched.
            Me.RadioGroupOpcionComparacionPeriodo.SelectedIndex = -1
            CheckEdit_AgruparCubos.Visible = v_boleana
            TreeList_FechasEjecucionesProcesos.Visible = v_boleana
            OpcionesComparacionPeriodos.Visible = v_boleana
            TreeList_SegmentosCompetitivos.Visible = v_boleana
            CheckEdit_SegmentosCompetitivos.Visible = v_boleana
            TreeList_EstructuraFuerzaVentas.Visible = v_boleana
            btnmostrarColaboradoresHistoricos.Visible = v_boleana
            CheckEdit_EstructuraFuerzaVentas.Visible = v_boleana
            TreeList_EstructuraGeograficaPoblaciones.Visible = v_boleana
            CheckEdit_EstructuraGeograficaPoblaciones.Visible = v_boleana
            CheckedComboBoxEditTipoPlanaFiltrar.Visible = Not v_boleana
            UserControlSliderDashboardsP360.Visible = Not v_boleana

            ' Enabled is set here regardless of each tree's check box. The CheckedChanged handlers
            ' below re-sync a tree only when its box is toggled, and this method leaves the
            ' v_Filtrax flags untouched.
            TreeList_SegmentosCompetitivos.Enabled = v_boleana
            TreeList_EstructuraFuerzaVentas.Enabled = v_boleana
            TreeList_EstructuraGeograficaPoblaciones.Enabled = v_boleana

            Select Case v_procesoaEjecutar
                ' For this process the sales-force tree, its box, the history button and the
                ' grouping box are inverted, and the plan-type combo is shown instead.
                Case "DATA_PLAN_VENTAROTACION"
                    CheckEdit_AgruparCubos.Visible = Not v_boleana
                    TreeList_EstructuraFuerzaVentas.Visible = Not v_boleana
                    btnmostrarColaboradoresHistoricos.Visible = Not v_boleana
                    CheckEdit_EstructuraFuerzaVentas.Visible = Not v_boleana
                    CheckedComboBoxEditTipoPlanaFiltrar.Visible = v_boleana

                Case "FACT_RX"
                    TreeList_EstructuraGeograficaPoblaciones.Visible = Not v_boleana
                    CheckEdit_EstructuraGeograficaPoblaciones.Visible = Not v_boleana

                Case "PHARMA360_MIX"
                    ' Changes only the local parameter, so the layout stays at the baseline while
                    ' the date tree below is filled with FACT_VENTAS dates.
                    v_procesoaEjecutar = "FACT_VENTAS"

                Case "DASHBOARDS_GERENCIALES"
                    CheckEdit_AgruparCubos.Visible = Not v_boleana
                    TreeList_FechasEjecucionesProcesos.Visible = Not v_boleana
                    OpcionesComparacionPeriodos.Visible = Not v_boleana
                    TreeList_SegmentosCompetitivos.Visible = Not v_boleana
                    CheckEdit_SegmentosCompetitivos.Visible = Not v_boleana
                    TreeList_EstructuraFuerzaVentas.Visible = Not v_boleana
                    btnmostrarColaboradoresHistoricos.Visible = Not v_boleana
                    CheckEdit_EstructuraFuerzaVentas.Visible = Not v_boleana
                    TreeList_EstructuraGeograficaPoblaciones.Visible = Not v_boleana
                    CheckEdit_EstructuraGeograficaPoblaciones.Visible = Not v_boleana
                    CheckedComboBoxEditTipoPlanaFiltrar.Visible = Not v_boleana
                    UserControlSliderDashboardsP360.Visible = v_boleana

                    TreeList_SegmentosCompetitivos.Enabled = Not v_boleana
                    TreeList_EstructuraFuerzaVentas.Enabled = Not v_boleana
                    TreeList_EstructuraGeograficaPoblaciones.Enabled = Not v_boleana

                ' Keeps the baseline layout unchanged.
                Case "TODOS LOS COMPONENTES"

            End Select


            ' Runs after the Select so that any remapped key is used; for PHARMA360_MIX the query
            ' receives FACT_VENTAS.
            Me.VAPP_JERARQUIAFECHASEJECUCIONTableAdapter.Fill(Me.DS_VAPPJERARQUIAFECHASEJECUCION.VAPP_JERARQUIAFECHASEJECUCION, v_procesoaEjecutar)
        Catch ex As Exception
            ' Unlike the other methods in this class, failures here are wrapped with this fixed
            ' text rather than the shared resource message.
            Dim msg As String = vbCrLf & "Error en habilitación árboles y componentes" & vbCrLf
            Throw New Exception(msg, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the tree's Enabled state and v_FiltraxSegmentosCompetitivos in step with the box. The
    ''' flag decides whether ejecutaFiltroCubosInformacion reads this tree's selection at all.
    ''' </summary>
    Private Sub CheckEdit_SegmentosCompetitivos_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_SegmentosCompetitivos.CheckedChanged
        If CheckEdit_SegmentosCompetitivos.Checked Then
            TreeList_SegmentosCompetitivos.Enabled = True
            v_FiltraxSegmentosCompetitivos = True
        Else
            TreeList_SegmentosCompetitivos.Enabled = False
            v_FiltraxSegmentosCompetitivos = False
        End If
    End Sub

    ''' <summary>
    ''' Same pairing for the sales-force tree. It also shows the historic-collaborators button only
    ''' while filtering by this tree is on.
    ''' </summary>
    Private Sub CheckEdit_EstructuraFuerzaVentas_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_EstructuraFuerzaVentas.CheckedChanged
        If CheckEdit_EstructuraFuerzaVentas.Checked Then
            TreeList_EstructuraFuerzaVentas.Enabled = True
            btnmostrarColaboradoresHistoricos.Visible = True
            v_FiltraxEstructuraFuerzaVentas = True
        Else
            TreeList_EstructuraFuerzaVentas.Enabled = False
            btnmostrarColaboradoresHistoricos.Visible = False
            v_FiltraxEstructuraFuerzaVentas = False
        End If
    End Sub

    ''' <summary>
    ''' Same pairing for the geographic tree and v_FiltraxEstructuraGeograficaPoblaciones.
    ''' </summary>
    Private Sub CheckEdit_EstructuraGeograficaPoblaciones_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_EstructuraGeograficaPoblaciones.CheckedChanged
        If CheckEdit_EstructuraGeograficaPoblaciones.Checked Then
            TreeList_EstructuraGeograficaPoblaciones.Enabled = True
            v_FiltraxEstructuraGeograficaPoblaciones = True
        Else
            TreeList_EstructuraGeograficaPoblaciones.Enabled = False
            v_FiltraxEstructuraGeograficaPoblaciones = False
        End If
    End Sub


#End Region

#Region "Ejecuta los filtros segun los elementos seleccionados por el usuario"

    ''' <summary>
    ''' Returns the filled filter table, or Nothing when the run is blocked or the user cancels
    ''' after alerts. Dates are always read. The other three trees are read only when their flag is
    ''' on, so an unchecked tree adds no rows and counts as unfiltered in the threshold rules.
    ''' </summary>
    Function ejecutaFiltroCubosInformacion() As DataTable
        '  Rutina que alimenta la tabla de filtro
        '  tabla encargada de almacenar las condiciones mediante las cuales se filtraran las bases de datos

        v_agruparCuboGerencial = CheckEdit_AgruparCubos.Checked

        Dim i As Integer
        Dim respuesta As Integer
        ' A single value passed along with every row this call writes.
        Dim id_cubo As Integer = Module_FiltrosReportes.randomToken
        Dim tipoEjecucion As String = "ejecucion"

        Dim numFechasSelecionadas As Integer = 0
        Dim numSegSelecionados As Integer = 0
        Dim numFuerzaVentasSelecionados As Integer = 0
        Dim numPoblacionesSelecionadas As Integer = 0
        Dim numRegistrosMuestra As Integer = 0
        ' Defaults of 3, 6 and 12 months, kept when the parameter cannot be read or parsed.
        Dim numeroMesesInicioControlFiltros As Integer = 3
        Dim numeroMesesLimiteSinFiltros As Integer = 6
        Dim numeroMesesImpedimentoConsulta As Integer = 12

        Try
            Dim dicUmbralesCubos As Dictionary(Of String, String) = getParametrosSistemaDB(New String() {"VERSIONPHARMA360", "UMBRALES_EJECUCION_CUBOS_ANALITICOS"})
            Dim str As String = ""
            ' A missing key leaves str empty, so JObject.Parse throws and the catch below keeps
            ' the defaults. The four assignments run in order, so a failure part-way through keeps
            ' the values already read.
            If dicUmbralesCubos.ContainsKey("UMBRALES_EJECUCION_CUBOS_ANALITICOS") Then
                str = dicUmbralesCubos("UMBRALES_EJECUCION_CUBOS_ANALITICOS")
            End If
            Dim umbrales_cubos As JObject = JObject.Parse(str)
            numRegistrosMuestra = CInt(umbrales_cubos("numeroMesesEjecucionProceso"))
            numeroMesesInicioControlFiltros = CInt(umbrales_cubos("numeroMesesInicioControlFiltros"))
            numeroMesesLimiteSinFiltros = CInt(umbrales_cubos("numeroMesesLimiteSinFiltros"))
            numeroMesesImpedimentoConsulta = CInt(umbrales_cubos("numeroMesesImpedimentoConsulta"))
        Catch ex As Exception
            ' Only logs the error; the filter run continues with whatever thresholds are set.
            registraLogConeccionyAccion(vg_usuario, "Error al obtener el parámetro 'UMBRALES_EJECUCION_CUBOS_ANALITICOS' de umbrales ejecución de cubos analíticos: " & ex.Message)
        End Try

        Try

            ' In VB a Nothing string compares equal to String.Empty, so the first test already
            ' covers Nothing.
            If (v_opcionComparacion = String.Empty) Or (v_opcionComparacion Is Nothing) Then
                v_opcionComparacion = "MTD"
            End If

            v_tablaFiltros = New DataTable("TablaFiltroReportes")
            v_tablaFiltros = Module_FiltrosReportes.crearTablaFiltroReportes()

            Dim listadoNodosSeleccionados_T As ArrayList
            Dim enumerador_nodosSeleccionados As IEnumerator

            '' *************************************Combo Nodos fechas  ******************************************************
            '' *************************************Incluye la selección padre + hijos Para filtrarlos *******************
            listadoNodosSeleccionados_T = New ArrayList

            ' Each selected node is expanded and passed to SelectChildren, but the counter
            ' advances once per selection entry. Picking one parent with twelve children therefore
            ' counts as 1, not 13.
            For i = 0 To TreeList_FechasEjecucionesProcesos.Selection.Count - 1
                TreeList_FechasEjecucionesProcesos.Selection(i).Expanded = True
                Dim temp_node As TreeListNode = TreeList_FechasEjecucionesProcesos.Selection(i)
                If temp_node IsNot Nothing Then
                    SelectChildren(temp_node, listadoNodosSeleccionados_T)
                End If
                numFechasSelecionadas = numFechasSelecionadas + 1
            Next

            enumerador_nodosSeleccionados = listadoNodosSeleccionados_T.GetEnumerator()
            ' Runs even when no date is selected, in which case it receives an empty enumerator.
            registraCampoenTablaFiltroReportesDesdeIEnumerator(NameOf(TreeList_FechasEjecucionesProcesos), id_cubo, "fecha", v_tablaFiltros, enumerador_nodosSeleccionados, "CODIGOFECHA")

            ' When the box is unchecked this block is skipped and numSegSelecionados stays 0.
            If v_FiltraxSegmentosCompetitivos Then
                '' *************************************Combo Nodos segmentos competitivos  ***********************************
                '' *************************************Incluye la selección padre + hijos Para filtrarlos *******************
                listadoNodosSeleccionados_T = New ArrayList

                For i = 0 To TreeList_SegmentosCompetitivos.Selection.Count - 1
                    TreeList_SegmentosCompetitivos.Selection(i).Expanded = True
                    Dim temp_node As TreeListNode = TreeList_SegmentosCompetitivos.Selection(i)
                    If temp_node IsNot Nothing Then
                        SelectChildren(temp_node, listadoNodosSeleccionados_T)
                    End If
                    numSegSelecionados = numSegSelecionados + 1
                Next

                enumerador_nodosSeleccionados = listadoNodosSeleccionados_T.GetEnumerator()
                registraCampoenTablaFiltroReportesDesdeIEnumerator(NameOf(TreeList_SegmentosCompetitivos), id_cubo, "producto", v_tablaFiltros, enumerador_nodosSeleccionados, "COD_SEG")
            End If


            ' When the box is unchecked this block is skipped and numFuerzaVentasSelecionados
            ' stays 0.
            If v_FiltraxEstructuraFuerzaVentas Then
                '' *************************************Combo Nodos estructura fuerza de ventas  ******************************
                '' *************************************Incluye la selección padre + hijos Para filtrarlos *******************
                listadoNodosSeleccionados_T = New ArrayList

                For i = 0 To TreeList_EstructuraFuerzaVentas.Selection.Count - 1
                    TreeList_EstructuraFuerzaVentas.Selection(i).Expanded = True
                    Dim temp_node As TreeListNode = TreeList_EstructuraFuerzaVentas.Selection(i)
                    If temp_node IsNot Nothing Then
                        SelectChildren(temp_node, listadoNodosSeleccionados_T)
                    End If
                    numFuerzaVentasSelecionados = numFuerzaVentasSelecionados + 1
                Next

                enumerador_nodosSeleccionados = listadoNodosSeleccionados_T.GetEnumerator()
                registraCampoenTablaFiltroReportesDesdeIEnumerator(NameOf(TreeList_EstructuraFuerzaVentas), id_cubo, "cod_rep", v_tablaFiltros, enumerador_nodosSeleccionados, "cod_colab")
            End If

            ' When the box is unchecked this block is skipped and numPoblacionesSelecionadas stays
            ' 0.
            If v_FiltraxEstructuraGeograficaPoblaciones Then
                '' *************************************Combo Nodos estructura comercial de ubicaciones geograficas  **********
                '' *************************************Incluye la selección padre + hijos Para filtrarlos *******************
                listadoNodosSeleccionados_T = New ArrayList

                For i = 0 To TreeList_EstructuraGeograficaPoblaciones.Selection.Count - 1
                    TreeList_EstructuraGeograficaPoblaciones.Selection(i).Expanded = True
                    Dim temp_node As TreeListNode = TreeList_EstructuraGeograficaPoblaciones.Selection(i)
                    If temp_node IsNot Nothing Then
                        SelectChildren(temp_node, listadoNodosSeleccionados_T)
                    End If
                    numPoblacionesSelecionadas = numPoblacionesSelecionadas + 1
                Next

                enumerador_nodosSeleccionados = listadoNodosSeleccionados_T.GetEnumerator()
                registraCampoenTablaFiltroReportesDesdeIEnumerator(NameOf(TreeList_EstructuraGeograficaPoblaciones), id_cubo, "cod_poblacion", v_tablaFiltros, enumerador_nodosSeleccionados, "CODIGOPOBLACION")
            End If


            ' The MTD default above guarantees a value here, and ToString on a String returns it
            ' unchanged.
            registraCampoenTablaFiltroReportesDesdeCampo(id_cubo, v_tablaFiltros, "opcion_comparacion", v_opcionComparacion.ToString)


            '' ****************************** En el siguente bloque de codigo se evaluan reglas de negocio para salir o no de la ejecucion del componente de consultas contra la base de datos *************************************************

            Dim mensaje As String
            Dim alertaAbortar As Boolean = False
            ' The threshold rules use the number of selected date entries, which replaces the
            ' numeroMesesEjecucionProceso value read from the parameter.
            numRegistrosMuestra = numFechasSelecionadas

            '******************************************** Se evalua la cantidad de filtros y el numero de meses para determinar el tipo de consulta que se realizara *********************************************
            '******************************************** A mayor numero de meses entre el inicio y el final , se especificaran mas filtros y se limitara la cantidad de información que se processará *********************

            alertaAbortar = (numSegSelecionados > 0) Or (numFuerzaVentasSelecionados > 0) Or (numPoblacionesSelecionadas > 0)

            ' With the defaults 3/6/12: up to 3 dates never alert. 5 dates plus any filter stays a
            ' normal run with an info alert. 5 or 10 dates without filters becomes Alerta and
            ' forces consolidated grouping. 13 dates are blocked even with filters, because the
            ' last branch ignores the filters. 8 dates with a filter match no branch and run
            ' without any alert.
            If numRegistrosMuestra > numeroMesesInicioControlFiltros Then
                If (numRegistrosMuestra <= numeroMesesLimiteSinFiltros) And (alertaAbortar) Then
                    tipoEjecucion = "ejecucion"
                    mensaje = String.Format("Usted ha seleccionado {0} numeroMesesEjecucionProceso, aunque con algunos filtros aplicados, la consulta podría tardar algun tiempo", numRegistrosMuestra)
                    Call AddAlert("Cantidad de Información", mensaje, My.Resources.alert_icon)
                ElseIf ((numRegistrosMuestra <= numeroMesesImpedimentoConsulta) And (Not alertaAbortar)) Then
                    tipoEjecucion = "Alerta"
                    ' Setting Checked shows the box with the forced state and keeps the flag in
                    ' step, so the grouping row below is written for this run.
                    CheckEdit_AgruparCubos.Checked = True
                    CheckEdit_AgruparCubos.Visible = True
                    v_agruparCuboGerencial = True
                    mensaje = String.Format("Usted ha seleccionado {0} numeroMesesEjecucionProceso, sin ningun filtro adicional. Se ejecutará el cubo de manera 'CONSOLIDADA'", numRegistrosMuestra)
                    Call AddAlert("Cantidad de Información", mensaje, My.Resources.warning_icon32)
                ElseIf numRegistrosMuestra > numeroMesesImpedimentoConsulta Then
                    tipoEjecucion = "impedimento"
                    mensaje = String.Format("Usted ha seleccionado {0} numeroMesesEjecucionProceso, sin ningun filtro adicional. No es posible ejecutar la consulta, redefina los filtros, seleccione máximo {1} periodos", numRegistrosMuestra, numeroMesesImpedimentoConsulta)
                    Call AddAlert("Cantidad de Información", mensaje, My.Resources.error_icon32)
                End If
            End If

            ' Evaluated after the threshold rules so that forced grouping is included; when
            ' grouping is off, no row is written.
            If v_agruparCuboGerencial Then
                registraCampoenTablaFiltroReportesDesdeCampo(id_cubo, v_tablaFiltros, "agrupar_cubo_gerencial", 1)
            End If

            ' The list is shown whenever it has entries, whether or not this call's rules added
            ' them.
            If listaAlertas.Count > 0 Then
                Call despliegaListadoAlertasenFormulario(Me.FindForm(), listaAlertas)
            End If

            If tipoEjecucion.Equals("impedimento") Then
                Dim mensaje_2 As String = String.Format("Ejecutar el cubo táctico de información con {0} numeroMesesEjecucionProceso no es posible, seleccione máximo {1} periodos. Por favor redefina los filtros adecuadamente. Para periodos extendidos de muchos numeroMesesEjecucionProceso te recomendamos analizar los dashboards estratégicos!", numRegistrosMuestra, numeroMesesImpedimentoConsulta)
                Call despliegaAlertaP360yMessageBox(Me.FindForm(), My.Resources.mensaje_alertaEjecucionProceso, mensaje_2, String.Empty, "Alerta")
                ' Returning Nothing discards the filter rows built above.
                v_tablaFiltros = Nothing
            ElseIf tipoEjecucion.Equals("Alerta") Then
                ' Confirmation is asked only when alerts exist; with none, the table is returned
                ' as built.
                If listaAlertas.Count > 0 Then
                    respuesta = MsgBox("Desea proceder con la consulta a pesar de las alertas presentadas?", MsgBoxStyle.OkCancel, "Validación para ejecución del proceso")
                    ' Any answer other than OK, including closing the box, drops the table.
                    If respuesta <> MsgBoxResult.Ok Then
                        v_tablaFiltros = Nothing
                    ElseIf respuesta = MsgBoxResult.Ok Then
                        '' No retorna nada, se deja la tabla que se pudo diligenciar con los filtros a los que tiene permiso el usuario
                    End If
                End If
            ElseIf tipoEjecucion.Equals("ejecucion") Then
                ' Same confirmation for a normal run, which can carry the info alert from the
                ' filtered 4–6 date case or entries already in listaAlertas.
                If listaAlertas.Count > 0 Then
                    respuesta = MsgBox("Desea proceder con la consulta a pesar de las alertas presentadas?", MsgBoxStyle.OkCancel, "Validación para ejecución del proceso")
                    If respuesta <> MsgBoxResult.Ok Then
                        v_tablaFiltros = Nothing
                    ElseIf respuesta = MsgBoxResult.Ok Then
                        '' No retorna nada, se deja la tabla que se pudo diligenciar con los filtros a los que tiene permiso el usuario
                    End If
                End If
            End If


            '' ****************************** Se limpia el listado de alertas para siguientes ejecuciones *************************************************
            listaAlertas.Clear()


            ' The alerts are cleared just before this return, so an exception earlier in the
            ' method skips the clearing and leaves its alerts for the next call. Returning the
            ' field also updates myTablaFiltros.
            Return (v_tablaFiltros)

        Catch ex As Exception
            ' Wraps any failure in the resource alert message, keeping the original as inner
            ' exception.
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        Finally

        End Try
    End Function

#End Region

End Class
