' Builds two in-memory descriptor tables, one naming the columns shown as pivot rows (dimensions)
' and one naming the columns shown as summed values (measures). It passes them, with a table or
' view name and a cutoff date, to ObtenerDatosParaPivotGrid and binds the first returned table to
' the pivot grid. Everything runs through cargarDatos, which fires on Load and on the button
' click: it rebuilds both descriptors from the current fields, fetches the data, then recreates
' the grid fields from the same descriptors. The text editors copy their parsed values into those
' fields as they change.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Public Class frmDataFactMultidimensional_P360

    Dim dimensionesDataTable As DataTable
    Dim medidasDataTable As DataTable

    Dim numeroMeses As Integer = 3 ' Variable para indicar cuantos ultimos meses
    Dim numeroTrimestres As Integer = 1 ' Variable para indicar que ultimo trimest
    Dim nombreTablaoVista As String = "dbo.VENTAS_FACT_PRUEBA"
    Dim fechaCorte As Date = #3/1/2024# ' Variable para indicar que la fecha de corte es marzo
    Private Sub cargarDatos()
        TextEdit_nombreTablaoVista.Text = nombreTablaoVista
        TextEdit_fechaCorte.Text = fechaCorte
        TextEdit_numeromeses.Text = numeroMeses
        TextEdit_numerotrimestres.Text = numeroTrimestres
        ' Both tables are kept in class fields because ConfigurarCamposPivotGrid reads them again
        ' after the fetch. The measures depend on fechaCorte, numeroMeses and numeroTrimestres as
        ' they stand at this moment.
        medidasDataTable = LlenarTipoMedidasDatosEjemplo(fechaCorte)
        dimensionesDataTable = LlenarTipoDimensionesDatosEjemplo()

        Try
            ' Obtener los datos usando el método del módulo de acceso a datos
            Dim dataSet As DataSet = ObtenerDatosParaPivotGrid(nombreTablaoVista, fechaCorte, dimensionesDataTable, medidasDataTable)

            ' Verificar si se obtuvieron datos (y que la tabla contiene filas)
            If dataSet IsNot Nothing AndAlso dataSet.Tables.Count > 0 Then
                ' Asignar la primera tabla del DataSet al PivotGridControl
                PivotGridControl1.DataSource = dataSet.Tables(0)

                ' Llamar a la función para configurar las dimensiones y métricas del PivotGrid
                ConfigurarCamposPivotGrid()
            Else
                ' Mensaje si no hay resultados
                MessageBox.Show("No se encontraron datos para mostrar.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As SqlClient.SqlException
            ' SqlException must be caught before Exception, since the first matching Catch wins
            ' and database errors would otherwise fall into the general message.
            MessageBox.Show("Error al cargar datos desde la base de datos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("Error general: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmDataFactMultidimensional_P360_Load(sender As Object, e As EventArgs) Handles Me.Load


        cargarDatos()

    End Sub

    ''' <summary>
    ''' Clearing first keeps a reload from stacking duplicate fields. With the defaults of 3 months
    ''' and 1 quarter, the grid gets 2 row fields and 2+3+1+2 = 8 summed data fields.
    ''' </summary>
    Private Sub ConfigurarCamposPivotGrid()
        PivotGridControl1.Fields.Clear()

        For Each row As DataRow In dimensionesDataTable.Rows
            Dim nombreDimension As String = row("QueryDimentionName").ToString()
            Dim aliasDimension As String = row("QueryDimentionNameAlias").ToString()

            ' The pivot field binds by name, so each QueryDimentionName must match a column of the
            ' returned table. The alias only sets the caption.
            Dim dimensionField As New PivotGridField(nombreDimension, PivotArea.RowArea)
            dimensionField.Caption = aliasDimension
            PivotGridControl1.Fields.Add(dimensionField)
        Next

        For Each row As DataRow In medidasDataTable.Rows
            Dim nombreMedida As String = row("QueryMeasureName").ToString()
            Dim aliasMedida As String = row("QueryMeasureAlias").ToString()

            Dim measureField As New PivotGridField(nombreMedida, PivotArea.DataArea)
            measureField.Caption = aliasMedida
            measureField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
            PivotGridControl1.Fields.Add(measureField)
        Next

        ' Sizes columns once, after every field has been added.
        PivotGridControl1.BestFit()
    End Sub

    ' --- Función para obtener una DataTable con datos de ejemplo de las dimensiones  ---

    Private Function LlenarTipoDimensionesDatosEjemplo() As DataTable

        ' This local variable shadows the class field of the same name; cargarDatos stores the
        ' returned table into the field.
        Dim dimensionesDataTable = New DataTable()

        dimensionesDataTable.Columns.Add("QueryDimentionName", GetType(String))
        dimensionesDataTable.Columns.Add("QueryDimentionNameAlias", GetType(String))

        ' 1. Llenar los datos de Ejemplo

        dimensionesDataTable.Rows.Add("PRODUCTO", "ALIAS PRODUCTO")
        dimensionesDataTable.Rows.Add("COLABORADOR", "ALIAS COLABORADOR")


        Return dimensionesDataTable
    End Function

    ' --- Función para obtener una DataTable con datos de ejemplo de las medidas  ---
    Private Function LlenarTipoMedidasDatosEjemplo(fechaCorte As Date) As DataTable

        ' 1. Crear un objeto DataTable vacío en memoria
        Dim medidasDataTable = New DataTable()

        ' 2. Definir las columnas
        medidasDataTable.Columns.Add("AggregationName", GetType(String))
        medidasDataTable.Columns.Add("QueryMeasureName", GetType(String))
        medidasDataTable.Columns.Add("QueryMeasureAlias", GetType(String))


        ' 3. Llenar los datos de Ejemplo

        medidasDataTable.Rows.Add("MAT_1", "MatAnt", "ALIAS MAT_1")
        ' The AggregationName column is not read by ConfigurarCamposPivotGrid; it only reaches
        ' ObtenerDatosParaPivotGrid.
        medidasDataTable.Rows.Add("MAT_0", "MatAct", " ALIAS MAT_0")

        ' Offset -i walks back from the cutoff month. With 3, MONTH_0 is the cutoff month, MONTH_1
        ' the month before and MONTH_2 two months back. A count of zero or less adds no month
        ' rows.
        For i As Integer = 0 To numeroMeses - 1
            medidasDataTable.Rows.Add(String.Format("MONTH_{0}", i),
                      String.Format("Mes_{0}", i),
                      FechaAMes(fechaCorte, -i))
        Next


        ' Quarter aliases are fixed text rather than dates. With the default of 1, only TRIM_0 is
        ' added.
        For i As Integer = 0 To numeroTrimestres - 1
            Dim nombreTrimestre As String = String.Format("ALIAS Trimestre menos {0}", i)
            medidasDataTable.Rows.Add(String.Format("TRIM_{0}", i), String.Format("Trim_{0}", i), nombreTrimestre)

        Next

        medidasDataTable.Rows.Add("YTD_1", "YtdAnt", "ALIAS YTD-1")
        medidasDataTable.Rows.Add("YTD_0", "YtdAct", "ALIAS YTD")


        Return medidasDataTable
    End Function

    ' --- Función auxiliar para calcular el mes para las columnas de datos ---
    Private Function FechaAMes(fechaCorte As Date, offsetMeses As Integer) As String

        ' AddMonths clamps the day to the end of a shorter month. Only month and year are printed,
        ' so that clamping never changes the result.
        Dim targetDate As Date = fechaCorte.AddMonths(offsetMeses)
        ' Fixing es-ES gives Spanish month names whatever the machine culture is. "MMMM-yyyy"
        ' yields the full month name, a hyphen and a four-digit year.
        Dim spanishCulture As New System.Globalization.CultureInfo("es-ES")

        Return "ALIAS " + targetDate.ToString("MMMM-yyyy", spanishCulture)

    End Function

    ''' <summary>
    ''' Both counts are re-read here before reloading. Unparseable text keeps the previous value,
    ''' and the table name and date come from the handlers below.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim valor As Integer
        If Integer.TryParse(TextEdit_numeromeses.Text, valor) Then numeroMeses = valor
        If Integer.TryParse(TextEdit_numerotrimestres.Text, valor) Then numeroTrimestres = valor

        cargarDatos()
    End Sub

    Private Sub TextEditnombreTablaoVista_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit_nombreTablaoVista.EditValueChanged
        ' Updated on every edit, but only used at the next cargarDatos.
        nombreTablaoVista = TextEdit_nombreTablaoVista.Text
    End Sub

    Private Sub TextEditfechaCorte_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit_fechaCorte.EditValueChanged
        ' IsDate guards CDate, which would throw on partial input typed mid-edit. Invalid text
        ' keeps the last valid date.
        If IsDate(TextEdit_fechaCorte.Text) Then
            fechaCorte = CDate(TextEdit_fechaCorte.Text)
        End If
    End Sub

    Private Sub TextEdit_numeromeses_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit_numeromeses.EditValueChanged
        Dim valor As Integer
        ' There is no range check: a negative or zero value simply adds no month measures.
        If Integer.TryParse(TextEdit_numeromeses.Text, valor) Then numeroMeses = valor
    End Sub

    Private Sub TextEdit_numerotrimestres_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit_numerotrimestres.EditValueChanged
        Dim valor As Integer
        ' Same rule as months: zero or less adds no quarter measures.
        If Integer.TryParse(TextEdit_numerotrimestres.Text, valor) Then numeroTrimestres = valor
    End Sub
End Class
