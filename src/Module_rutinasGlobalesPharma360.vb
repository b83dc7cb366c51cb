Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSplashScreen

''' <summary>
''' Rutinas globales de la plataforma P360°: formulario de espera, alertas y mensajes, excepciones
''' de negocio, impresión y modo BI de los cubos, y utilitarios de uso general.
''' </summary>
Public Module Module_rutinasGlobalesPharma360

#Region "Excepción de negocio P360"
    ''' <summary>
    ''' Excepción de negocio de la plataforma. Las capas de datos convierten cada SqlException en
    ''' ella (número, mensaje y procedimiento); las pantallas muestran errorP360Mensaje.
    ''' </summary>
    Public Class BusinessP360Exception
        Inherits Exception

        Public ReadOnly Property errorP360Code As String
        Public ReadOnly Property errorP360Mensaje As String
        Public ReadOnly Property errorP360Procedimiento As String

        Public Sub New(p_codigo As Integer, p_mensaje As String, p_procedimiento As String)
            Me.New(p_codigo.ToString(), p_mensaje, p_procedimiento)
        End Sub

        Public Sub New(p_codigo As String, p_mensaje As String, p_procedimiento As String)
            MyBase.New(p_mensaje)
            errorP360Code = p_codigo
            errorP360Mensaje = p_mensaje
            errorP360Procedimiento = p_procedimiento
        End Sub

        Public Sub New(p_codigo As String, p_mensaje As String)
            Me.New(p_codigo, p_mensaje, String.Empty)
        End Sub

        Public Sub New(p_mensaje As String)
            Me.New(String.Empty, p_mensaje, String.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Texto de la excepción para el usuario: su mensaje y, debajo, el de cada excepción interna,
    ''' de modo que la causa original se vea aunque la excepción haya sido envuelta.
    ''' </summary>
    Public Function LeeExcepcion(ex As Exception) As String
        If ex Is Nothing Then Return String.Empty
        Dim texto As New StringBuilder(ex.Message)
        Dim interna As Exception = ex.InnerException
        While interna IsNot Nothing
            texto.Append(vbCrLf).Append(interna.Message)
            interna = interna.InnerException
        End While
        Return texto.ToString()
    End Function

    ''' <summary>
    ''' Un error de negocio que viene de un "validation point" de la base de datos (error de
    ''' usuario 50000 lanzado por el procedimiento) ya dejó registradas sus inconsistencias.
    ''' </summary>
    Public Function EsErrorYaControladoMedianteValidationPoint(be As BusinessP360Exception) As Boolean
        If be Is Nothing Then Return False
        Return be.errorP360Code = "50000"
    End Function
#End Region

#Region "Formulario de espera P360"
    ''' <summary>
    ''' El administrador se crea en el arranque (MyApplication); si aún no existe se crea aquí.
    ''' </summary>
    Private Function obtieneAdministradorWaitForm() As SplashScreenManager
        If oSplashScreenManagerP360 Is Nothing Then
            oSplashScreenManagerP360 = New SplashScreenManager(GetType(frmWaitFormP360), New SplashFormProperties())
        End If
        Return oSplashScreenManagerP360
    End Function

    ''' <summary>
    ''' Los procesos asíncronos (ConfigureAwait(False)) llegan desde otro hilo: la llamada se pasa al
    ''' hilo de la interfaz, dueño del formulario de espera.
    ''' </summary>
    Private Function ejecutaEnHiloInterfaz(p_accion As Action) As Boolean
        Dim principal As Form = If(Application.OpenForms.Count > 0, Application.OpenForms(0), Nothing)
        If principal Is Nothing OrElse Not principal.InvokeRequired Then Return False
        principal.Invoke(p_accion)
        Return True
    End Function

    Public Sub abrirP360WaitForm(p_mensaje As String)
        If ejecutaEnHiloInterfaz(Sub() abrirP360WaitForm(p_mensaje)) Then Return
        Try
            Dim oManager As SplashScreenManager = obtieneAdministradorWaitForm()
            If Not oManager.IsSplashFormVisible Then oManager.ShowWaitForm()
            oManager.SetWaitFormDescription(p_mensaje)
        Catch ex As Exception
            ' El formulario de espera es solo informativo: un fallo al mostrarlo no detiene el proceso.
            Console.WriteLine("abrirP360WaitForm: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Se llama en Try, Catch y Finally a la vez, por lo que no hace nada cuando no hay formulario
    ''' de espera abierto.
    ''' </summary>
    Public Sub cerrarP360WaitForm()
        If ejecutaEnHiloInterfaz(AddressOf cerrarP360WaitForm) Then Return
        Try
            If oSplashScreenManagerP360 IsNot Nothing AndAlso oSplashScreenManagerP360.IsSplashFormVisible Then
                oSplashScreenManagerP360.CloseWaitForm()
            End If
        Catch ex As Exception
            Console.WriteLine("cerrarP360WaitForm: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cambia el título del formulario de espera; lo abre si no está abierto.
    ''' </summary>
    Public Sub establecertituloP360WaitForm(p_titulo As String)
        If ejecutaEnHiloInterfaz(Sub() establecertituloP360WaitForm(p_titulo)) Then Return
        Try
            Dim oManager As SplashScreenManager = obtieneAdministradorWaitForm()
            If Not oManager.IsSplashFormVisible Then oManager.ShowWaitForm()
            oManager.SetWaitFormCaption(p_titulo)
        Catch ex As Exception
            Console.WriteLine("establecertituloP360WaitForm: " & ex.Message)
        End Try
    End Sub

    Public Function AbrirP360WaitFormAsync(p_mensaje As String) As Task
        abrirP360WaitForm(p_mensaje)
        Return Task.CompletedTask
    End Function

    Public Function CerrarP360WaitFormAsync() As Task
        cerrarP360WaitForm()
        Return Task.CompletedTask
    End Function
#End Region

#Region "Alertas y mensajes"
    ''' <summary>
    ''' Muestra la alerta P360° sobre el formulario y luego el cuadro de mensaje. p_tipoMensaje
    ''' ("Error", "Alerta", "ValidacionData", "Informacion", "LICENCIA", "Email", "sinred"...) elige
    ''' el icono; sin él es una alerta. El formulario de espera se cierra antes para que no tape el mensaje.
    ''' </summary>
    Public Sub despliegaAlertaP360yMessageBox(ByVal p_contenedor As Object, ByVal p_cabecera As String, ByVal p_detalle As String, Optional ByVal p_informacionAdicional As String = "", Optional ByVal p_tipoMensaje As String = "Alerta")
        ' Algunas pantallas pasan su contenedor (Me.Container), que no es un formulario.
        Dim formulario As Form = TryCast(p_contenedor, Form)
        Dim v_tipo As String = If(p_tipoMensaje, String.Empty).ToLower()
        Dim v_icono As MessageBoxIcon
        Dim v_imagen As Image

        cerrarP360WaitForm()

        Select Case v_tipo
            Case "error", "sinred", "error_email"
                v_icono = MessageBoxIcon.Error
                v_imagen = My.Resources.error_icon32
            Case "alerta", "validaciondata", "licencia"
                v_icono = MessageBoxIcon.Warning
                v_imagen = My.Resources.warning_icon32
            Case Else
                v_icono = MessageBoxIcon.Information
                v_imagen = My.Resources.info_icon32
        End Select

        Try
            ' La alerta necesita un formulario visible; sin él basta con el cuadro de mensaje.
            If formulario IsNot Nothing AndAlso formulario.Visible Then
                despliegaAlertaP360(formulario, p_cabecera, p_detalle, p_informacionAdicional, v_imagen)
            End If
        Catch ex As Exception
            Console.WriteLine("despliegaAlertaP360yMessageBox: " & LeeExcepcion(ex))
        End Try

        Dim v_texto As String = p_detalle
        If Not String.IsNullOrEmpty(p_informacionAdicional) Then v_texto = v_texto & vbCrLf & p_informacionAdicional
        If formulario IsNot Nothing AndAlso formulario.Visible Then
            MessageBox.Show(formulario, v_texto, p_cabecera, MessageBoxButtons.OK, v_icono)
        Else
            MessageBox.Show(v_texto, p_cabecera, MessageBoxButtons.OK, v_icono)
        End If
    End Sub

    ''' <summary>
    ''' Muestra número, mensaje y procedimiento de un error SQL. No relanza nada: el manejador que
    ''' la llama termina normalmente.
    ''' </summary>
    Public Sub gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(ByVal formulario As Object, ByVal p_numero As String, ByVal p_mensaje As String, ByVal p_procedimiento As String)
        Try
            Dim v_detalle As String = "Error SQL N° " & p_numero & ": " & p_mensaje
            If Not String.IsNullOrEmpty(p_procedimiento) Then v_detalle = v_detalle & vbCrLf & "Procedimiento: " & p_procedimiento
            despliegaAlertaP360yMessageBox(formulario, My.Resources.mensaje_errorEjecucionProceso, v_detalle, String.Empty, "Error")
        Catch ex As Exception
            Console.WriteLine("gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Registra el evento en el visor de eventos de Windows, origen "P360". Un fallo al registrar
    ''' no interrumpe a quien llama.
    ''' </summary>
    Public Sub LogEventViewerP360(ByVal p_evento As String, ByVal p_mensaje As String, ByVal p_tipo As String)
        Dim v_tipo As EventLogEntryType
        Select Case If(p_tipo, String.Empty).ToUpper()
            Case "SUCCESSAUDIT" : v_tipo = EventLogEntryType.SuccessAudit
            Case "ERROR" : v_tipo = EventLogEntryType.Error
            Case "ALERTA", "WARNING" : v_tipo = EventLogEntryType.Warning
            Case Else : v_tipo = EventLogEntryType.Information
        End Select
        Try
            EventLog.WriteEntry("P360", p_evento & ": " & p_mensaje, v_tipo)
        Catch ex As Exception
            Console.WriteLine("LogEventViewerP360: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Colores call to action"
    Public Function estableceFocoComponenteCallToActionP360() As Color
        Return Color.FromName(vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360)
    End Function

    Public Function estableceColorComponenteNormal() As Color
        Return Color.FromName(vg_colorFondoBotonSinFocoP360)
    End Function

    ''' <summary>
    ''' Quita el foco de todos los botones del arreglo y resalta p_botonFoco (puede ser Nothing).
    ''' </summary>
    Public Sub estableceFocoBotonCallToActionP360(p_botones As SimpleButton(), p_botonFoco As SimpleButton)
        If p_botones IsNot Nothing Then
            For Each boton As SimpleButton In p_botones
                If boton Is Nothing Then Continue For
                boton.Appearance.BackColor = Color.FromName(vg_colorFondoBotonSinFocoP360)
                boton.Appearance.ForeColor = Color.FromName(vg_colorTextoBotonSinFocoP360)
            Next
        End If
        If p_botonFoco IsNot Nothing Then
            p_botonFoco.Appearance.BackColor = Color.FromName(vg_colorFondoBotonCallToActionP360)
            p_botonFoco.Appearance.ForeColor = Color.FromName(vg_colorTextoBotonCallToActionP360)
            p_botonFoco.Focus()
        End If
    End Sub
#End Region

#Region "Cubos de información (PivotGrid)"
    Public Sub CreaCabeceraReportePivots(p_titulo As String, e As CreateAreaEventArgs)
        Try
            If vg_imagen_mediana_logo_empresarial_laboratorio_implementacion IsNot Nothing Then
                Dim logo As Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion
                e.Graph.DrawPageImage(logo, New RectangleF(New PointF(0, 0), logo.Size), BorderSide.None, Color.Transparent)
            End If
            If Not String.IsNullOrEmpty(p_titulo) Then
                Dim tamanio As Size = e.Graph.MeasureString(p_titulo).ToSize()
                tamanio.Width += 20
                ' Título centrado en la página, bajo el logo.
                Dim rec As New RectangleF(New PointF(e.Graph.ClientPageSize.Width / 2 - tamanio.Width / 2, 50), tamanio)
                e.Graph.DrawString(p_titulo, e.Graph.ForeColor, rec, BorderSide.None)
            End If
        Catch ex As Exception
            Console.WriteLine("CreaCabeceraReportePivots: " & ex.Message)
        End Try
    End Sub

    Public Sub CreaPiepaginaReportePivots(p_mensaje As String, e As CreateAreaEventArgs)
        Try
            Dim tamanio As Size = e.Graph.MeasureString(String.Format("Página {0} de {1}", 100, 100)).ToSize()
            Dim rec As New RectangleF(New PointF(0, 0), tamanio)
            e.Graph.DrawPageInfo(PageInfo.NumberOfTotal, "Página {0} de {1}", e.Graph.ForeColor, rec, BorderSide.None)
            tamanio = e.Graph.MeasureString(String.Format("Impreso: {0:F}", DateTime.Now)).ToSize()
            rec = New RectangleF(New PointF(e.Graph.ClientPageSize.Width / 2 - tamanio.Width / 2, 0), tamanio)
            e.Graph.DrawPageInfo(PageInfo.DateTime, "Impreso: {0:F}", e.Graph.ForeColor, rec, BorderSide.None)
            If Not String.IsNullOrEmpty(p_mensaje) Then
                tamanio = e.Graph.MeasureString(p_mensaje).ToSize()
                tamanio.Width += 20
                rec = New RectangleF(New PointF(0, 20), tamanio)
                e.Graph.DrawString(p_mensaje, e.Graph.ForeColor, rec, BorderSide.None)
            End If
        Catch ex As Exception
            Console.WriteLine("CreaPiepaginaReportePivots: " & ex.Message)
        End Try
    End Sub

    Public Sub VisualizaeImprimePivots(p_pivot As PivotGridControl)
        Dim link As New PrintableComponentLink(New System.ComponentModel.Container())
        link.Component = p_pivot
        link.CreateDocument()
        link.ShowPreview()
    End Sub

    ''' <summary>
    ''' Deja el cubo listo para análisis: filtros y ordenamientos en la lista de campos, con buscador.
    ''' </summary>
    Public Sub HabilitaModoCuboInformacionBI(p_pivot As PivotGridControl)
        If p_pivot Is Nothing Then Exit Sub
        p_pivot.OptionsCustomization.AllowFilter = True
        p_pivot.OptionsCustomization.AllowFilterInCustomizationForm = True
        p_pivot.OptionsCustomization.AllowSortInCustomizationForm = True
        p_pivot.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        p_pivot.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        p_pivot.OptionsCustomization.FilterPanelVisible = FilterPanelVisible.Auto
    End Sub

    Public Sub ApplyBestFitToDataCells(p_pivot As PivotGridControl)
        For Each campo As PivotGridField In p_pivot.Fields
            If campo.Area = PivotArea.DataArea AndAlso campo.Visible Then campo.BestFit()
        Next
    End Sub

    Public Sub ApplyBestFitToColumnHeaders(p_pivot As PivotGridControl)
        For Each campo As PivotGridField In p_pivot.Fields
            If campo.Area = PivotArea.ColumnArea AndAlso campo.Visible Then campo.BestFit()
        Next
    End Sub

    ''' <summary>
    ''' Edita la expresión de un campo no enlazado (calculado) del cubo.
    ''' </summary>
    Public Sub MostrarEditorDeExpresiones(p_pivot As PivotGridControl, p_campo As PivotGridField, p_formulario As Form)
        If p_campo Is Nothing Then Exit Sub
        Dim v_expresion As String = InputBox("Expresión del campo " & p_campo.Caption & " (por ejemplo [VENTA] / [PLAN]):",
                                             "Editor de Expresiones", p_campo.UnboundExpression)
        ' InputBox devuelve texto vacío al cancelar: la expresión anterior se mantiene.
        If String.IsNullOrWhiteSpace(v_expresion) Then Exit Sub
        p_campo.UnboundExpression = v_expresion
        p_pivot.RefreshData()
    End Sub

    ''' <summary>
    ''' Creación de campo personalizado para cubo analítico: pide nombre, tipo y precisión, agrega el
    ''' campo calculado al área de datos y abre su editor de expresiones.
    ''' </summary>
    Public Sub CrearCampoCalculado(p_pivot As PivotGridControl)
        Using dlg As New frmCreacionCampoAnaliticoBIPivots()
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim campo As New PivotGridField()
            campo.Caption = dlg.NombreCampo
            campo.Name = "campoPersonalizado_" & p_pivot.Fields.Count.ToString()
            campo.UnboundFieldName = campo.Name
            campo.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
            campo.Area = PivotArea.DataArea
            campo.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Select Case dlg.TipoDatos
                Case "integer" : campo.CellFormat.FormatString = "N0"
                Case "porcentual" : campo.CellFormat.FormatString = "P" & dlg.Precision
                Case Else : campo.CellFormat.FormatString = "N" & dlg.Precision
            End Select
            p_pivot.Fields.Add(campo)
            MostrarEditorDeExpresiones(p_pivot, campo, dlg)
        End Using
    End Sub
#End Region

#Region "Grillas, listas y combos"
    ''' <summary>
    ''' Pega las filas del portapapeles (columnas separadas por tabulador) como filas nuevas de la
    ''' grilla, llevando cada posición de columna al campo indicado en p_mapaColumnas.
    ''' </summary>
    Public Sub PasteDataFromClipboard(p_formulario As Form, p_vista As GridView, p_mapaColumnas As Dictionary(Of Integer, String))
        Try
            Dim v_texto As String = Clipboard.GetText()
            If String.IsNullOrEmpty(v_texto) Then Exit Sub
            For Each linea As String In v_texto.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim valores() As String = linea.Split(ControlChars.Tab)
                p_vista.AddNewRow()
                For Each par As KeyValuePair(Of Integer, String) In p_mapaColumnas
                    If par.Key < valores.Length Then
                        p_vista.SetRowCellValue(GridControl.NewItemRowHandle, p_vista.Columns(par.Value), If(valores(par.Key).Trim() = "", CObj(DBNull.Value), valores(par.Key).Trim()))
                    End If
                Next
                p_vista.UpdateCurrentRow()
            Next
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(p_formulario, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Marca el check cuando la versión "MES-ANIO" mostrada es la vigente (comparación de texto).
    ''' </summary>
    Public Sub verificaVersionVigenteenCheckBox(p_check As CheckBox, p_version As String, p_versionVigente As String)
        p_check.Checked = String.Equals(If(p_version, String.Empty).Trim(), If(p_versionVigente, String.Empty).Trim(), StringComparison.OrdinalIgnoreCase)
    End Sub

    Public Sub seleccionarTodosChecksenListBox(p_lista As CheckedListBoxControl)
        For i As Integer = 0 To p_lista.ItemCount - 1
            p_lista.SetItemChecked(i, True)
        Next
    End Sub

    Public Sub eliminartodosChecksenListBox(p_lista As CheckedListBoxControl)
        For i As Integer = 0 To p_lista.ItemCount - 1
            p_lista.SetItemChecked(i, False)
        Next
    End Sub

    ''' <summary>
    ''' Filas marcadas de la lista de colaboradores a quienes se envía el correo.
    ''' </summary>
    Public Function llenaArreglocodigosRepresentantesEnvioMail(p_lista As CheckedListBoxControl) As DataRowView()
        Dim v_filas As New List(Of DataRowView)
        For Each item As DataRowView In p_lista.CheckedItems
            v_filas.Add(item)
        Next
        Return v_filas.ToArray()
    End Function
#End Region

#Region "Imágenes"
    ''' <summary>
    ''' Carga el logo desde una URL o un archivo en el control; sin dirección no hace nada.
    ''' </summary>
    Public Async Function CargaImagenLogoEnPictureEditAsync(p_control As PictureEdit, p_url As String) As Task
        If p_control Is Nothing OrElse String.IsNullOrWhiteSpace(p_url) Then Return
        Try
            Dim bytes As Byte()
            If p_url.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then
                Using cliente As New WebClient()
                    bytes = Await cliente.DownloadDataTaskAsync(p_url)
                End Using
            Else
                bytes = File.ReadAllBytes(p_url)
            End If
            p_control.Image = Image.FromStream(New MemoryStream(bytes))
        Catch ex As Exception
            Console.WriteLine("CargaImagenLogoEnPictureEditAsync: " & ex.Message)
        End Try
    End Function

    Public Function redimensionarImagenP360(p_imagen As Image, p_tamanio As Size) As Image
        If p_imagen Is Nothing Then Return Nothing
        Dim v_imagen As New Bitmap(p_tamanio.Width, p_tamanio.Height)
        Using g As Graphics = Graphics.FromImage(v_imagen)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(p_imagen, 0, 0, p_tamanio.Width, p_tamanio.Height)
        End Using
        Return v_imagen
    End Function
#End Region

#Region "Utilitarios generales"
    ''' <summary>
    ''' Hash SHA-512 (UTF-8, hexadecimal en mayúsculas) con el que se guardan las claves de usuario.
    ''' </summary>
    Public Function GenerateSHA512String(ByVal p_texto As String) As String
        Using sha As SHA512 = SHA512.Create()
            Dim hash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(If(p_texto, String.Empty)))
            Dim sb As New StringBuilder(hash.Length * 2)
            For Each b As Byte In hash
                sb.Append(b.ToString("X2"))
            Next
            Return sb.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Dirección IPv4 del equipo que se registra en el log de conexiones.
    ''' </summary>
    Public Function GetIPAddress() As String
        For Each direccion As IPAddress In Dns.GetHostAddresses(Dns.GetHostName())
            If direccion.AddressFamily = Sockets.AddressFamily.InterNetwork Then Return direccion.ToString()
        Next
        Return "0.0.0.0"
    End Function

    ''' <summary>
    ''' Abre un formulario del programa por el nombre de su clase (p. ej. "frmGestionPedidos").
    ''' </summary>
    Public Sub ShowFormByName(p_nombreFormulario As String)
        Dim v_nombre As String = If(p_nombreFormulario, String.Empty).Trim()
        Dim tipo As Type = Assembly.GetExecutingAssembly().GetTypes().FirstOrDefault(
            Function(t) GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso
                        (String.Equals(t.Name, v_nombre, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(t.FullName, v_nombre, StringComparison.OrdinalIgnoreCase)))
        If tipo Is Nothing Then Throw New BusinessP360Exception("P360Form_0001", "No existe el formulario " & v_nombre & " en la plataforma P360°")
        Dim formulario As Form = CType(Activator.CreateInstance(tipo), Form)
        formulario.Show()
    End Sub

    Public Function getAmbienteP360(p_produccion As Boolean) As String
        If p_produccion Then Return " - Ambiente Productivo"
        Return " - Ambiente Pruebas"
    End Function

    ''' <summary>
    ''' La versión del programa debe ser igual o mayor que el parámetro de sistema VERSIONPHARMA360;
    ''' sin ese parámetro no se exige versión mínima.
    ''' </summary>
    Public Function validaVersionActualizadaPharma360() As Boolean
        Dim parametros As Dictionary(Of String, String) = getParametrosSistemaDB({"VERSIONPHARMA360"})
        Dim v_versionMinima As String = Nothing
        If Not parametros.TryGetValue("VERSIONPHARMA360", v_versionMinima) OrElse String.IsNullOrWhiteSpace(v_versionMinima) Then Return True
        Dim vMinima As System.Version = Nothing, vActual As System.Version = Nothing
        If System.Version.TryParse(v_versionMinima.Trim(), vMinima) AndAlso System.Version.TryParse(My.Resources.versionPharma360.Trim(), vActual) Then
            Return vActual >= vMinima
        End If
        Return String.Equals(v_versionMinima.Trim(), My.Resources.versionPharma360.Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Copia la carpeta de plantillas de la plataforma (Plantillas) a la carpeta que elija el usuario.
    ''' </summary>
    Public Sub DescargarPlantillaPharma360()
        Try
            Dim v_origen As String = Path.Combine(Application.StartupPath, "Plantillas")
            If Not Directory.Exists(v_origen) Then v_origen = Path.GetFullPath("Plantillas")
            If Not Directory.Exists(v_origen) Then
                despliegaAlertaP360yMessageBox(Nothing, "Plantillas P360°", "No se encontró la carpeta de plantillas de la plataforma.", String.Empty, "Alerta")
                Exit Sub
            End If
            Using dlg As New FolderBrowserDialog()
                dlg.Description = "Seleccione la carpeta donde se guardarán las plantillas"
                If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
                For Each archivo As String In Directory.GetFiles(v_origen, "*", SearchOption.AllDirectories)
                    Dim destino As String = Path.Combine(dlg.SelectedPath, "Plantillas", archivo.Substring(v_origen.Length).TrimStart(Path.DirectorySeparatorChar, "\"c))
                    Directory.CreateDirectory(Path.GetDirectoryName(destino))
                    File.Copy(archivo, destino, True)
                Next
                registraLogConeccionyAccion(vg_usuario, "Descargó las plantillas P360° en: " & dlg.SelectedPath)
            End Using
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Nothing, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Abre el dashboard en Excel indicado por el parámetro de sistema (archivo o dirección web).
    ''' </summary>
    Public Sub OpenExcelDashboard(p_ruta As String, p_tipo As String)
        If String.IsNullOrWhiteSpace(p_ruta) Then
            Throw New BusinessP360Exception("P360Dash_0001", "No está configurado el dashboard Excel (" & p_tipo & ")")
        End If
        registraLogConeccionyAccion(vg_usuario, "Abrió el dashboard Excel (" & p_tipo & "): " & p_ruta)
        Dim v_excel As Object = CreateObject("Excel.Application")
        v_excel.Workbooks.Open(Path.GetFullPath(p_ruta))
        v_excel.Visible = True
    End Sub

    Public Function obtieneFechaActualP360() As String
        Return Date.Today.ToShortDateString()
    End Function

    Private ReadOnly v_nombresMeses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio",
                                                   "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    Public Function nombreMes(p_mes As Integer) As String
        If p_mes < 1 OrElse p_mes > 12 Then Return String.Empty
        Return v_nombresMeses(p_mes - 1)
    End Function

    Public Function EscapeSqlBracket(p_texto As String) As String
        Return If(p_texto, String.Empty).Replace("]", "]]")
    End Function
#End Region

#Region "Períodos de procesamiento"
    ''' <summary>
    ''' Interpreta un período "Mes-Anio", con el mes en nombre ("Marzo-2024") o en número ("11-2025").
    ''' </summary>
    Public Function CrearPeriodoInfoGlobal(p_periodo As String) As PeriodoInfoGlobal
        Dim v_texto As String = If(p_periodo, String.Empty).Trim()
        Dim partes() As String = v_texto.Split("-"c)
        Dim v_anio As Integer
        If partes.Length <> 2 OrElse Not Integer.TryParse(partes(1).Trim(), v_anio) Then
            Throw New BusinessP360Exception("P360Periodo_0001", "Período no válido: " & v_texto & " (formato esperado Mes-Año)")
        End If
        Dim v_mes As Integer
        If Not Integer.TryParse(partes(0).Trim(), v_mes) Then
            v_mes = Array.FindIndex(v_nombresMeses, Function(m) String.Equals(m, partes(0).Trim(), StringComparison.OrdinalIgnoreCase)) + 1
        End If
        If v_mes < 1 OrElse v_mes > 12 Then
            Throw New BusinessP360Exception("P360Periodo_0001", "Período no válido: " & v_texto & " (mes desconocido)")
        End If
        Return New PeriodoInfoGlobal With {.Original = v_texto, .AnioDataProcesamiento = v_anio, .MesDataProcesamiento = v_mes,
                                           .NombreMesDataProcesamiento = nombreMes(v_mes)}
    End Function

    ''' <summary>
    ''' Períodos ordenados cronológicamente (del más antiguo al más reciente).
    ''' </summary>
    Public Function ParsearYOrdenarPeriodosGlobal(p_periodos As List(Of String)) As List(Of PeriodoInfoGlobal)
        Return p_periodos.Where(Function(p) Not String.IsNullOrWhiteSpace(p)).
                          Select(Function(p) CrearPeriodoInfoGlobal(p)).
                          OrderBy(Function(p) p.AnioDataProcesamiento).ThenBy(Function(p) p.MesDataProcesamiento).ToList()
    End Function

    ''' <summary>
    ''' Lee los períodos del texto de un combo de selección múltiple ("Marzo-2024, Abril-2024").
    ''' </summary>
    Public Function ParsearYOrdenarPeriodosDesdeTextoGlobal(p_texto As String) As List(Of PeriodoInfoGlobal)
        Return ParsearYOrdenarPeriodosGlobal(If(p_texto, String.Empty).Split({","c, ";"c}).Select(Function(p) p.Trim()).ToList())
    End Function
#End Region

#Region "Encabezado y pie de impresión de las asignaciones"
    ' Los formularios de asignaciones fijan el título y el mensaje antes de construir la vista previa;
    ' sus manejadores de encabezado y pie de página los leen.
    Public CorporateMsg As String = String.Empty
    Public ReportTitle As String = String.Empty

    ' Logo mediano del laboratorio para el encabezado de las impresiones (en blanco si aún no se cargó).
    Public Function LogoEmpresaBrick() As DevExpress.XtraReports.UI.XRPictureBox
        Dim logo As Image = If(vg_imagen_mediana_logo_empresarial_laboratorio_implementacion, New Bitmap(1, 1))
        Return New DevExpress.XtraReports.UI.XRPictureBox With {.Image = logo, .SizeF = New SizeF(logo.Width, logo.Height)}
    End Function
#End Region

End Module
