''' <summary>
''' Scales WinForms controls with their window, and defines plain property classes that carry
''' request and response data for license, notification, catalog and dashboard exchanges, plus a
''' builder for a table of dispatched items. The resizer works in two steps that share one
''' dictionary keyed by control. FindAllControls must run first, once, to record each control's
''' bounds as fractions of its parent. ResizeAllControls then runs on each resize and rebuilds
''' bounds and font size from those fractions and the parent's current size. The data classes only
''' hold values set through their constructors or properties, and the dispatch builder fills a
''' DataTable whose column order its add method must follow.
''' </summary>
Module Module_ClasesP360

#Region "Redimensionar Formularios"
    ''' <summary>
    ''' Proportional resizer: positions and sizes are stored relative to the parent at capture time,
    ''' so a later resize reproduces the same layout at any parent size. Controls that were never
    ''' captured are left to their own docking or anchoring.
    ''' </summary>
    Public Class RedimensionarP360
        ' Structure to store information about each control
        Private Structure ControlInfo
            Public name As String
            Public parentName As String
            Public leftOffsetPercent As Double
            Public topOffsetPercent As Double
            Public heightPercent As Double
            ''' <summary>
            ''' The original pixel size is the denominator for the font scale, so font growth is
            ''' measured against the captured size rather than the previous resize.
            ''' </summary>
            Public originalHeight As Integer
            Public originalWidth As Integer
            Public widthPercent As Double
            ''' <summary>
            ''' Stored in points, which matches the unit that the three-argument Font constructor in
            ''' ResizeAllControls uses by default.
            ''' </summary>
            Public originalFontSize As Single
        End Structure

        ''' <summary>
        ''' Keyed by the control itself (a name repeats in a window, e.g. in each copy of a user
        ''' control). Holds the fractions and the original size and font size that each control is
        ''' scaled from.
        ''' </summary>
        Private ctrlDict As Dictionary(Of Control, ControlInfo)

        '********************************************************************
        ' Constructor.  Initialize the dictionary
        '********************************************************************
        Public Sub New()
            ctrlDict = New Dictionary(Of Control, ControlInfo)()
        End Sub

        ' Guarda, una vez en el Load, la posición y tamaño de cada control como fracción de su padre; los acoplados y
        ' los internos sin nombre no se guardan: los ubica su padre.
        Public Sub FindAllControls(thisCtrl As Control)
            ' Walks every descendant depth first. The recursion sits outside the If, so children
            ' of docked or unnamed controls are still captured even though their parent is not.
            For Each ctrl As Control In thisCtrl.Controls
                ' The parent size check avoids dividing by zero while a parent is still collapsed.
                ' ContainsKey keeps the first capture when this runs twice, and prevents Add from
                ' throwing on a duplicate key.
                If ctrl.Name <> "" AndAlso ctrl.Dock = DockStyle.None AndAlso ctrl.Parent IsNot Nothing AndAlso ctrl.Parent.Width > 0 AndAlso ctrl.Parent.Height > 0 AndAlso Not ctrlDict.ContainsKey(ctrl) Then
                    ' Example: in a 400x300 parent, a control at (100,30) sized 200x60 stores left
                    ' 0.25, top 0.1, width 0.5 and height 0.2, and keeps 200x60 as its original
                    ' size.
                    Dim info As New ControlInfo With {.name = ctrl.Name, .parentName = ctrl.Parent.Name, .leftOffsetPercent = ctrl.Left / ctrl.Parent.Width, .topOffsetPercent = ctrl.Top / ctrl.Parent.Height, .widthPercent = ctrl.Width / ctrl.Parent.Width, .heightPercent = ctrl.Height / ctrl.Parent.Height, .originalWidth = ctrl.Width, .originalHeight = ctrl.Height, .originalFontSize = ctrl.Font.SizeInPoints}
                    ctrlDict.Add(ctrl, info)
                End If
                If ctrl.HasChildren Then FindAllControls(ctrl)
            Next
        End Sub

        '*********************************************************************
        ' Enumerate all the controls within the specified control (usually thisForm itself)
        ' For each visible control, find the information from the Resize table
        ' And then update the location, size and font
        '*********************************************************************
        Public Sub ResizeAllControls(thisCtrl As Control)
            ' Recursive: the children of thisCtrl get new bounds from thisCtrl's current size, and
            ' then each child's own children are handled the same way.
            Dim ctrl As Control
            Dim ctrlInfo As ControlInfo

            ' Mono never docks the children of an AutoSize form (its PerformLayout does nothing), so the form's
            ' docked controls are laid out here, before each parent's size is read.
            If TypeOf thisCtrl Is Form Then thisCtrl.LayoutEngine.Layout(thisCtrl, New LayoutEventArgs(thisCtrl, "Bounds"))

            ' Pairs with the ResumeLayout at the end, so docking and anchoring for thisCtrl run
            ' once after all its children have moved, instead of after each assignment. Nested
            ' calls suspend each level in turn.
            thisCtrl.SuspendLayout()

            For Each ctrl In thisCtrl.Controls

                Try
                    ' The variable is declared outside the loop, so it is cleared to avoid
                    ' carrying a previous control's values forward.
                    ctrlInfo = Nothing
                    '
                    ' Get info for the specified control from the dictionary.  If nothing is found, quit
                    '
                    If ctrlDict.TryGetValue(ctrl, ctrlInfo) = False Then
                        GoTo nextCtrl
                    End If
                    ' Despite the names, these hold the parent's current size, which has already
                    ' been updated because parents are processed before their children.
                    Dim elTamañoOriginal As Integer = ctrl.Parent.Width
                    Dim AlturaOriginal As Integer = ctrl.Parent.Height
                    Dim AnchoActual As Double
                    Dim AlturaActual As Double
                    '
                    ' Update the control's top, left, width and height based on the information in the dictionary
                    '
                    AnchoActual = elTamañoOriginal * ctrlInfo.widthPercent
                    ctrl.Width = AnchoActual
                    AlturaActual = AlturaOriginal * ctrlInfo.heightPercent
                    ctrl.Height = AlturaActual
                    ctrl.Top = AlturaOriginal * ctrlInfo.topOffsetPercent
                    ctrl.Left = elTamañoOriginal * ctrlInfo.leftOffsetPercent

                    ' Calculate font size as average of width and height dimensions (the ones given: an AutoSize
                    ' control takes its size from its font, and its font would grow at every Resize)
                    Dim aVal As Single = ((AnchoActual / ctrlInfo.originalWidth) + (AlturaActual / ctrlInfo.originalHeight)) / 2
                    Dim sglFontSize As Single = ctrlInfo.originalFontSize * aVal

                    ' The lower bound keeps a very small or zero scale from being passed to the
                    ' Font constructor. A NaN scale also fails this test, so the font is left
                    ' unchanged.
                    If sglFontSize > 0.5 Then
                        ctrl.Font = New System.Drawing.Font(ctrl.Font.FontFamily, sglFontSize, ctrl.Font.Style)
                    End If

                Catch ex As Exception
                    'Don't bail if there's an error.  Just go on to the next control
                End Try
nextCtrl:
                '
                ' Process the control's "children", if applicable
                '
                If ctrl.HasChildren Then
                    ' Runs after this control's own bounds are set, so its children scale from its
                    ' new size. Reversing the order would size them from the old one.
                    ResizeAllControls(ctrl)
                End If

            Next

            ' Lets the layout suspended above run, applying any docking or anchoring for
            ' thisCtrl's children.
            thisCtrl.ResumeLayout()
        End Sub


    End Class
#End Region

#Region "RQ-001-00068: Implementar licencias móviles de Pharma360"

    ''' <summary>
    ''' Response wrapper: a status code plus one result holding the document, the agent, the company
    ''' and the license period. All values are strings, so no date parsing happens here.
    ''' </summary>
    Public Class entidadLicencia_P360Mobile
        Public Property code As String
        Public Property result As entidadLicencia_P360Mobile_Result

        Public Class entidadLicencia_P360Mobile_Result
            Public Property document As String
            Public Property company As entidadLicencia_P360Mobile_Result_Company
            Public Property agentCode As String
            Public Property agentName As String
            Public Property photo As String
            Public Property status As String
            Public Property startLicense As String
            Public Property endLicense As String
            ''' <summary>
            ''' Every value is required by the constructor; no parameterless constructor is declared
            ''' in this class.
            ''' </summary>
            Public Sub New(document As String, company As entidadLicencia_P360Mobile_Result_Company, agentCode As String, agentName As String, photo As String, status As String, startLicense As String, endLicense As String)
                Me.document = document
                Me.company = company
                Me.agentCode = agentCode
                Me.agentName = agentName
                Me.photo = photo
                Me.status = status
                Me.startLicense = startLicense
                Me.endLicense = endLicense
            End Sub
        End Class

        Public Class entidadLicencia_P360Mobile_Result_Company
            Public Property code As String
            Public Property name As String
            Public Property host As String
            Public Property logo As String
            ''' <summary>
            ''' Company data nested in the license result; all four values are set through the
            ''' constructor.
            ''' </summary>
            Public Sub New(code As String, name As String, host As String, logo As String)
                Me.code = code
                Me.name = name
                Me.host = host
                Me.logo = logo
            End Sub
        End Class

    End Class

#Region "Consultar licencia"

    ''' <summary>
    ''' Wrapper for a license lookup result, whose identity is a composite of user and token.
    ''' </summary>
    Public Class entidadObtieneLicencia_P360Mobile
        Public Property code As String
        Public Property result As entidadObtieneLicencia_P360Mobile_Result

        Public Class entidadObtieneLicencia_P360Mobile_Result
            Public Property id As entidadObtieneLicencia_P360Mobile_Result_id
            Public Property company As String
            Public Property agentCode As String
            Public Property agentName As String
            Public Property startDate As String
            Public Property endDate As String
            Public Property status As String
            Public Property currentDate As String
            ''' <summary>
            ''' The license dates and the current date are kept as text, so any comparison between
            ''' them has to parse them first.
            ''' </summary>
            Public Sub New(id As entidadObtieneLicencia_P360Mobile_Result_id, company As String, agentCode As String, agentName As String, startDate As String, endDate As String, status As String, currentDate As String)
                Me.id = id
                Me.company = company
                Me.agentCode = agentCode
                Me.agentName = agentName
                Me.startDate = startDate
                Me.endDate = endDate
                Me.status = status
                Me.currentDate = currentDate
            End Sub
        End Class

        Public Class entidadObtieneLicencia_P360Mobile_Result_id
            Public Property user As String
            Public Property token As String
            Public Sub New(user As String, token As String)
                Me.user = user
                Me.token = token
            End Sub
        End Class

    End Class

#End Region

#Region "Crear licencia"

    ''' <summary>
    ''' Request body for creating a license: a composite id of agent code and token, plus a model
    ''' string.
    ''' </summary>
    Public Class entidadGeneraLicencia_P360Mobile
        Public Property id As entidadNuevaLicenciaP360Mobile_id
        Public Property model As String

        Public Sub New(id As entidadNuevaLicenciaP360Mobile_id, model As String)
            Me.id = id
            Me.model = model
        End Sub

        Public Class entidadNuevaLicenciaP360Mobile_id
            Public Property agentCode As String
            Public Property token As String
            Public Sub New(agentCode As String, token As String)
                Me.agentCode = agentCode
                Me.token = token
            End Sub
        End Class

    End Class

#End Region

#Region "Notificaciones"

    ''' <summary>
    ''' The four notification classes differ only in how they target recipients: by supervisor,
    ''' company code, agent code or business rule.
    ''' </summary>
    Public Class entidadNotificacion_bySupervisorP360Mobile
        Public Property title As String
        Public Property message As String
        Public Property supervisor As String
        Public Sub New(title As String, message As String, supervisor As String)
            Me.title = title
            Me.message = message
            Me.supervisor = supervisor
        End Sub
    End Class

    Public Class entidadNotificacion_byCompanyP360Mobile
        Public Property title As String
        Public Property message As String
        Public Property companyCode As String
        Public Sub New(title As String, message As String, companyCode As String)
            Me.title = title
            Me.message = message
            Me.companyCode = companyCode
        End Sub
    End Class

    Public Class entidadNotificacion_byAgentCodeP360Mobile
        Public Property title As String
        Public Property message As String
        Public Property agentCode As String
        Public Sub New(title As String, message As String, agentCode As String)
            Me.title = title
            Me.message = message
            Me.agentCode = agentCode
        End Sub
    End Class

    ''' <summary>
    ''' Carries only a rule identifier, with no title or message.
    ''' </summary>
    Public Class entidadNotificacion_byBusinessRuleP360Mobile
        Public Property businessRule As String
        Public Sub New(businessRule As String)
            Me.businessRule = businessRule
        End Sub
    End Class

#End Region

#End Region

    ''' <summary>
    ''' Holds an email, an active flag, a creation date and a role array. No constructor is
    ''' declared, so the values are set through the properties.
    ''' </summary>
    Public Class entidadPronosticoClima
        Public Property email As String
        Public Property active As Boolean
        Public Property createdDate As Date
        Public Property roles As String()

    End Class
    ''' <summary>
    ''' Descripción: Clase usada para el envío de una petición de dashboard ejecutiva
    ''' </summary>
    Public Class entidadDashboardsTAG
        Private _detalleDashboard As String
        Private _tipoDashboard As String
        Private nuevo As String

        ''' <summary>
        ''' Backed by a private field, so assignments here and in the constructor reach the same
        ''' value.
        ''' </summary>
        Public Property detalleDashboard() As String
            Get
                Return _detalleDashboard
            End Get
            Set(ByVal value As String)
                _detalleDashboard = value
            End Set
        End Property
        Public Property tipoDashboard() As String
            Get
                Return _tipoDashboard
            End Get
            Set(ByVal value As String)
                _tipoDashboard = value
            End Set
        End Property
        ''' <summary>
        ''' Writes the backing fields directly, which gives the same result as going through the
        ''' properties.
        ''' </summary>
        Public Sub New(ByVal detalleDashboard As String, ByVal tipoDashboard As String)
            Me._detalleDashboard = detalleDashboard
            Me._tipoDashboard = tipoDashboard
        End Sub
    End Class


    ' ==========================================================
    ' SECCIÓN: INTEGRACIÓN NEOSECURITY / P360MOBILE
    ' ==========================================================

    ' 1. PETICIÓN para Crear/Actualizar Licencia
    Public Class entidadCrearLicenciaMobileSecurity_Request
        ''' <summary>
        ''' Request for creating or updating a license. The roles list is stored as passed, so later
        ''' changes to the caller's list are seen through this object.
        ''' </summary>
        Public Sub New(company As String, username As String, code As Long, status As Boolean, withBI As Boolean, forceDuplicate As Boolean, roles As List(Of String))
            Me.company = company
            Me.username = username
            Me.code = code
            Me.status = status
            Me.withBI = withBI
            Me.forceDuplicate = forceDuplicate
            Me.roles = roles
        End Sub

        Public Property company As String
        Public Property username As String
        ''' <summary>
        ''' The numeric code is a Long in both the request and the response class.
        ''' </summary>
        Public Property code As Long
        Public Property status As Boolean
        Public Property withBI As Boolean
        Public Property forceDuplicate As Boolean
        Public Property roles As List(Of String)
    End Class

    ' 2. RESPUESTA al Crear/Actualizar Licencia
    Public Class entidadCrearLicenciaMobileSecurity_Response
        ''' <summary>
        ''' Response account flags: expired, locked, credentials expired, enabled, temporary, synced
        ''' and test.
        ''' </summary>
        Public Property username As String
        Public Property isAccountExpired As Boolean
        Public Property isAccountLocked As Boolean
        Public Property isCredentialsExpired As Boolean
        Public Property isEnabled As Boolean
        Public Property isTemporal As Boolean
        Public Property companyId As String
        Public Property code As Long
        Public Property isSynced As Boolean
        Public Property isTest As Boolean
    End Class

    ' 3. PETICIÓN para Crear Notificación
    Public Class entidadAdminNotification_Request
        ''' <summary>
        ''' Request for an administrative notification aimed at a company and a collaborator, with a
        ''' type, subject and content.
        ''' </summary>
        Public Sub New(company As String, collaborator As String, type As String, subject As String, content As String)
            Me.company = company
            Me.collaborator = collaborator
            Me.type = type
            Me.subject = subject
            Me.content = content
        End Sub

        Public Property company As String
        Public Property collaborator As String
        Public Property type As String
        Public Property subject As String
        Public Property content As String
    End Class

    ' 4. RESPUESTA da Crear Notificación
    Public Class entidadAdminNotification_Response
        ''' <summary>
        ''' Echoes the request values plus server-side data: id, creation user and date (as text)
        ''' and read, delete, star and important marks.
        ''' </summary>
        Public Property id As Long
        Public Property status As Boolean
        Public Property creationUser As String
        Public Property creationDate As String
        Public Property company As String
        Public Property collaborator As String
        Public Property type As String
        Public Property subject As String
        Public Property content As String
        Public Property markAsRead As Boolean
        Public Property markAsDelete As Boolean
        Public Property isStarred As Boolean
        Public Property isImportant As Boolean
    End Class

    ' 5. PETICIÓN para Crear Notificación individual Insights (PowerBI)
    Public Class entidadInsightNotificationOne_Request
        ''' <summary>
        ''' Request for a single notification tied to an integer report id and a collaborator, with
        ''' a reference pair.
        ''' </summary>
        Public Sub New(reportId As Integer, codColab As String, reference As String, referenceId As String)
            Me.reportId = reportId
            Me.codColab = codColab
            Me.reference = reference
            Me.referenceId = referenceId
        End Sub

        Public Property reportId As Integer
        Public Property codColab As String
        Public Property reference As String
        Public Property referenceId As String
    End Class

    ' 6. RESPUESTA da Crear Notificación individual
    Public Class entidadInsightNotificationOne_Response
        ''' <summary>
        ''' The result is only a Boolean success flag next to the status code.
        ''' </summary>
        Public Property code As String
        Public Property result As Boolean
    End Class

    ''' <summary>
    ''' Prices, discount and bonus are held as Decimal, so values are kept in base ten without
    ''' binary floating rounding.
    ''' </summary>
    Public Class entidadGen0002_Item
        Public Property id As String
        Public Property name As String
        Public Property pvf As Decimal
        Public Property pvp As Decimal
        Public Property discount As Decimal
        Public Property bonif As Decimal
        Public Property important As Boolean
        Public Property isSample As Boolean
    End Class

    ''' <summary>
    ''' The list is not created here; it stays Nothing until something assigns it.
    ''' </summary>
    Public Class entidadGen0002_Response
        Public Property code As String
        Public Property results As List(Of entidadGen0002_Item)
    End Class


    Public Class CatalogoItem
        Public Property CatalogID As Integer
        Public Property Catalog_name As String
    End Class

    ''' <summary>
    ''' Descripción: Se implementa la clase de opciones para la función de heredar la informacion de los colaboradores
    ''' </summary>
    Public Class opcionesHeredarConfiguracionColaboradores
        ''' <summary>
        ''' Options for copying collaborator configuration: the information to copy, a version and
        ''' the action to apply to the target collaborator.
        ''' </summary>
        Public Property Informacion As String
        Public Property VersionData As String
        Public Property AccionColaboradorDestino As String

        Public Sub New(informacion As String, versionData As String, accionColaboradorDestino As String)
            Me.Informacion = informacion
            Me.VersionData = versionData
            Me.AccionColaboradorDestino = accionColaboradorDestino
        End Sub

    End Class

    Public Class claseItemsDespahoPedidos

        ''' <summary>
        ''' The table is created by the constructor and filled only through AgregarItemADespachar.
        ''' </summary>
        Private tableTypeItemsaDespachar As DataTable

        Public Sub New()
            tableTypeItemsaDespachar = New DataTable()
            With tableTypeItemsaDespachar.Columns
                ' Rows are added by position, so the order of these columns must match the
                ' argument order in AgregarItemADespachar.
                .Add("cod_item", GetType(String))
                .Add("numero_factura", GetType(String))
                .Add("numero_lote", GetType(String))
                .Add("fecha_vencimiento_lote", GetType(DateTime))
                .Add("cantidad_unidades_reales_despachada", GetType(Integer))
                .Add("cantidad_unidades_bonificadas_despachada", GetType(Integer))
                .Add("observaciones_despacho", GetType(String))
            End With
        End Sub

        Public Sub AgregarItemADespachar(codItem As String, numeroFactura As String, numeroLote As String,
                                         fechaVencimientoLote As DateTime, cantidadUnidadesRealesDespachada As Integer,
                                         cantidadUnidadesBonificadasDespachada As Integer, observacionesDespacho As String)
            ' Values are matched to columns by position. A value that cannot be converted to its
            ' column's type makes Rows.Add throw, and no row is added.
            tableTypeItemsaDespachar.Rows.Add(
                codItem,
                numeroFactura,
                numeroLote,
                fechaVencimientoLote,
                cantidadUnidadesRealesDespachada,
                cantidadUnidadesBonificadasDespachada,
                observacionesDespacho)
        End Sub

        Public Function ObtenerItemsDespachar() As DataTable
            ' Returns the internal table itself, so rows added after this call also appear in the
            ' table the caller holds.
            Return tableTypeItemsaDespachar
        End Function


    End Class


    ''' <summary>
    ''' The sizes value is an interface-typed list that stays Nothing until it is assigned.
    ''' </summary>
    Public Class entidadProducto
        Public Property name As String
        Public Property expiry As Date
        Public Property sizes As IList(Of String)

    End Class



End Module
