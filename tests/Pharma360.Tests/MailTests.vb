' El envío de reportes por correo (Module_AlertasMensajesSistema) al servidor SMTP de Debian (python3-aiosmtpd) que
' tests/run.sh arranca en 127.0.0.1:2525 y que entrega todo al buzón Maildir .data/mail/maildir; los MAIL_* salen
' de T_PARAMETROS del catálogo de estas pruebas.
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel

''' <summary>
''' Same xUnit collection as the other test classes, so none of them runs in parallel with these
''' tests while globals such as the MAIL_* parameters are being changed.
''' </summary>
<Collection("VariablesGlobalesP360")>
Public Class MailTests

    ''' <summary>
    ''' Five levels up from the test binaries' folder, then the maildir's new subfolder, where
    ''' freshly delivered messages appear as one file each.
    ''' </summary>
    Private Shared ReadOnly Buzon As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", ".data", "mail", "maildir", "new"))

    ' El mensaje del buzón que contiene el texto dado, esperado hasta cinco segundos; Nothing si no llega.
    Friend Shared Function CorreoRecibido(contiene As String) As String
        ' Fifty tries 100 ms apart make up the five-second wait. The folder is listed and read
        ' again on each try, and the first message containing the text wins, so callers must pass
        ' text unique to their message.
        For intento = 1 To 50
            Dim mensaje = If(Directory.Exists(Buzon), Directory.GetFiles(Buzon).Select(Function(f) File.ReadAllText(f)).FirstOrDefault(Function(m) m.Contains(contiene)), Nothing)
            If mensaje IsNot Nothing Then Return mensaje
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    Public Sub New()
        ' xUnit builds a new instance for every test, so Prepara runs before each one.
        Prepara()
    End Sub

    Private Shared Function Contacto(email As String, nombre As String) As DataRowView
        Dim t As New DataTable()
        For Each c In {"CODIGO", "NOMBRE", "email", "EMAIL_SUPERVISOR"} : t.Columns.Add(c) : Next
        ' One contact row; only the email column carries an address, and EMAIL_SUPERVISOR stays
        ' empty.
        t.Rows.Add("1700000018", nombre, email, "")
        Return New DataView(t).Item(0)
    End Function

    ''' <summary>Envía el reporte como lo hace el listado de contactos: la exportación xlsx del cubo en memoria.</summary>
    Private Shared Sub EnviaReporte(titulo As String, ventas As DataTable)
        Dim directorio As String = Environment.CurrentDirectory
        ' The working directory is moved to the test binaries' folder for the export and send. The
        ' Finally restores it even when the send throws, as it does in the SMTP-error test.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Try
            Using cubo As New DevExpress.XtraPivotGrid.PivotGridControl() With {.DataSource = ventas}, ms As New MemoryStream()
                cubo.Fields.Add(New DevExpress.XtraPivotGrid.PivotGridField("Producto", DevExpress.XtraPivotGrid.PivotArea.RowArea) With {.Caption = "Producto"})
                ' Unidades is optional because the SMTP-error test sends a table with only
                ' Producto.
                If ventas.Columns.Contains("Unidades") Then cubo.Fields.Add(New DevExpress.XtraPivotGrid.PivotGridField("Unidades", DevExpress.XtraPivotGrid.PivotArea.DataArea) With {.Caption = "Unidades"})
                Dim link As New DevExpress.XtraPrinting.PrintableComponentLink() With {.Component = cubo}
                link.ExportToXlsx(ms, New DevExpress.XtraPrinting.XlsxExportOptions() With {.SheetName = "Información P360° Ventas"})
                Pharma360.enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(ms, {Contacto("contacto@localhost", "Ana Contacto")}, "cubo analítico P360°", titulo,
                                                                                 "Información de analítica: Ventas", 2026, "Diciembre", "EXCEL")
            End Using
        Finally
            Environment.CurrentDirectory = directorio
        End Try
    End Sub

    <Fact>
    Public Sub ElReporteLlegaAlBuzonDelContactoConSuExcel()
        ' Eight hex characters of a new Guid make the title unique, so CorreoRecibido cannot pick
        ' up a message left in the maildir by an earlier run.
        Dim titulo As String = "Ventas " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim ventas As New DataTable("Ventas")
        ventas.Columns.Add("Producto") : ventas.Columns.Add("Unidades", GetType(Integer))
        ventas.Rows.Add("Amoxicilina 500", 120) : ventas.Rows.Add("Ibuprofeno 400", 75)
        EnviaReporte(titulo, ventas)

        Dim mensaje = CorreoRecibido(titulo)
        Assert.NotNull(mensaje)
        Assert.Matches("(?im)^To: .*contacto@localhost", mensaje)
        Assert.Matches("(?im)^From: .*pharma360@localhost", mensaje)

        ' el adjunto: la parte en base64 cuyo nombre es el título con la fecha y extensión .xlsx
        Dim parte As Match = Regex.Match(mensaje, "name=""?" & Regex.Escape(titulo) & " \(\d{8}\)\.xlsx""?[\s\S]*?\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Assert.True(parte.Success, "sin adjunto xlsx")
        ' Line breaks inside the base64 body are stripped before decoding.
        Using xlsx As New MemoryStream(Convert.FromBase64String(Regex.Replace(parte.Groups(1).Value, "\s", ""))), libro As New XLWorkbook(xlsx)
            Dim hoja = libro.Worksheet(1)
            ' Each used row becomes its cells' displayed text joined with '|', so the header row
            ' reads 'Producto|Unidades'.
            Dim filas = hoja.RowsUsed().Select(Function(r) String.Join("|", r.CellsUsed().Select(Function(c) c.GetFormattedString()))).ToList()
            Assert.Contains("Producto|Unidades", filas)
            Assert.Contains("Amoxicilina 500|120", filas)
            Assert.Contains("Ibuprofeno 400|75", filas)
        End Using
    End Sub

    <Fact>
    Public Sub UnPuertoSmtpErroneoLlegaComoElErrorDeCorreoDelPrograma()
        ' Port 1 makes the send fail. The Finally restores 2525, where the test SMTP server
        ' listens, so the parameter stays usable for the other mail test.
        FijaParametro("MAIL_PORT", "1")
        Try
            Dim ventas As New DataTable("Ventas")
            ventas.Columns.Add("Producto") : ventas.Rows.Add("Amoxicilina 500")
            ' The failure must surface as the program's own business exception, with code
            ' P360Email_0001 and the fixed message prefix followed by the reason.
            Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() EnviaReporte("Ventas", ventas))
            Assert.Equal("P360Email_0001", ex.errorP360Code)
            Assert.StartsWith("No se pudo realizar el envío del correo electrónico. Razon: ", ex.errorP360Mensaje)
        Finally
            FijaParametro("MAIL_PORT", "2525")
        End Try
    End Sub

End Class
