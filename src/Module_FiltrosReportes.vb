''' <summary>
''' Helpers shared by filter forms. They build the filter table, fill it with one row per chosen
''' value under a token, and cut it down to one field's value.
''' </summary>
Module Module_FiltrosReportes
    ''' <summary>
    ''' Every call returns a new, empty table with the same 20 columns. These column names are the
    ''' ones callers pass as nombreColumnaaLlenar and campoaFiltrar.
    ''' </summary>
    Public Function crearTablaFiltroReportes() As DataTable
        '** funcion que crea la TABLA que almacenará los filtros seleccionados para luego llamar ó filtrar la informacion de los REPORTES **
        ' en cualquier formulario de seleccion de filtros, junto en cualquier clase que se necesite, debe ser instanciada y llamarse

        Try
            Dim tablaRetorno As New DataTable("filtrosReportes")

            ' An upper bound of 19 gives 20 slots, indexes 0 to 19. Adding a column means raising
            ' this bound.
            Dim mColumns(19) As DataColumn
            mColumns(0) = New DataColumn("token", GetType(System.Int32))
            mColumns(1) = New DataColumn("fecha", GetType(System.DateTime))
            mColumns(2) = New DataColumn("anio", GetType(System.Int32))
            mColumns(3) = New DataColumn("mes", GetType(System.String))
            mColumns(4) = New DataColumn("cod_linea", GetType(System.String))
            mColumns(5) = New DataColumn("linea", GetType(System.String))
            mColumns(6) = New DataColumn("producto", GetType(System.String))
            mColumns(7) = New DataColumn("cod_item", GetType(System.String))
            mColumns(8) = New DataColumn("item", GetType(System.String))
            mColumns(9) = New DataColumn("cod_rep", GetType(System.String))
            mColumns(10) = New DataColumn("representante", GetType(System.String))
            mColumns(11) = New DataColumn("supervisor", GetType(System.String))
            mColumns(12) = New DataColumn("cod_poblacion", GetType(System.String))
            mColumns(13) = New DataColumn("poblacion", GetType(System.String))
            mColumns(14) = New DataColumn("ciudad", GetType(System.String))
            mColumns(15) = New DataColumn("region", GetType(System.String))
            mColumns(16) = New DataColumn("provincia", GetType(System.String))
            mColumns(17) = New DataColumn("codigo_campana", GetType(System.Int32))
            mColumns(18) = New DataColumn("opcion_comparacion", GetType(System.String))
            mColumns(19) = New DataColumn("agrupar_cubo_gerencial", GetType(System.Int32))

            tablaRetorno.Columns.AddRange(mColumns)

            Return tablaRetorno

        Catch ex As Exception
            ' The rethrow keeps only the message plus the method signature, so the original
            ' exception type and stack trace are lost to callers.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Adds one row per selected index, setting only token and the named column; every other column
    ''' stays DBNull. With no selection, no rows are added.
    ''' </summary>
    Public Sub registraCampoenTablaFiltroReportesDesdeComboListBOX(ByVal p_token As Integer,
                                               ByVal nombreColumnaaLlenar As String, ByVal tablaFiltrosaLlenar As DataTable, ByVal p_ListBoxEditaLeer As System.Windows.Forms.ListBox,
                                               ByVal nombreCampoEnLista As String)
        'se usa para ListBOX (del punto de venta)
        'Crea un DataRow para la TABLA de filtros, luego lee cada elemento seleccionado de la lista y llena ese DATAROW, y lo inserta al DataTable de filtros

        Try
            Dim selectedIndex As System.Windows.Forms.ListBox.SelectedIndexCollection
            Dim elemento As Integer

            selectedIndex = p_ListBoxEditaLeer.SelectedIndices

            For Each elemento In selectedIndex
                Dim newRowFiltro As DataRow
                newRowFiltro = tablaFiltrosaLlenar.NewRow

                newRowFiltro("token") = p_token

                Dim objetoSelected As DataRowView
                ' Items must be DataRowView, so the list has to be bound to a DataTable or
                ' DataView; any other item type fails this cast.
                objetoSelected = DirectCast(p_ListBoxEditaLeer.Items(elemento), DataRowView)

                ' The value must convert to the target column's type, or this assignment throws.
                newRowFiltro(nombreColumnaaLlenar) = objetoSelected(nombreCampoEnLista)
                tablaFiltrosaLlenar.Rows.Add(newRowFiltro)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try
    End Sub

    Public Sub registraCampoenTablaFiltroReportesDesdeComboListBOX(ByVal p_token As Integer,
                                               ByVal nombreColumnaaLlenar As String, ByVal tablaFiltrosaLlenar As DataTable, ByVal p_ListBoxEditaLeer As DevExpress.XtraEditors.CheckedListBoxControl,
                                               ByVal nombreCampoEnLista As String)
        'se usa para CheckedListBox
        'Crea un DataRow para la TABLA de filtros, luego lee cada elemento marcado de la lista y llena ese DATAROW, y lo inserta al DataTable de filtros

        Try
            Dim listbase As Object
            ' Adds one row per checked item, with the same rules as the ListBox overload. Items
            ' must be DataRowView.
            For Each listbase In p_ListBoxEditaLeer.CheckedItems
                Dim newRowFiltro As DataRow
                newRowFiltro = tablaFiltrosaLlenar.NewRow

                newRowFiltro("token") = p_token

                Dim objetoSelected As DataRowView
                objetoSelected = DirectCast(listbase, DataRowView)

                newRowFiltro(nombreColumnaaLlenar) = objetoSelected(nombreCampoEnLista)
                tablaFiltrosaLlenar.Rows.Add(newRowFiltro)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try
    End Sub

    Public Sub registraCampoenTablaFiltroReportesDesdeComboListBOX(ByVal p_token As Integer,
                                               ByVal nombreColumnaaLlenar As String, ByVal tablaFiltrosaLlenar As DataTable, ByVal p_ComboBoxEditaLeer As DevExpress.XtraEditors.CheckedComboBoxEdit)
        'se usa para ComboBOX
        'Crea un DataRow para la TABLA de filtros, luego lee cada elemento marcado del combo y llena ese DATAROW, y lo inserta al DataTable de filtros

        Try
            Dim currentComponentSelected As String
            Dim codigosAuxiliar As New List(Of String)

            ' The checked values are read as one string and split on commas below, so a value that
            ' itself contains a comma becomes several rows.
            currentComponentSelected = p_ComboBoxEditaLeer.Properties.GetCheckedItems

            ' Without this check, splitting an empty string would yield one empty element and add
            ' a row with an empty value.
            If currentComponentSelected.Length > 0 Then
                codigosAuxiliar.AddRange(currentComponentSelected.Split(CChar(",")))
            End If

            For Each elemento As String In codigosAuxiliar
                Dim newRowFiltro As DataRow
                newRowFiltro = tablaFiltrosaLlenar.NewRow

                newRowFiltro("token") = p_token

                newRowFiltro(nombreColumnaaLlenar) = elemento
                tablaFiltrosaLlenar.Rows.Add(newRowFiltro)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns an 8-digit number built only from glyphs, which has no zero. CInt therefore drops no
    ''' leading digit, and the result stays below 100,000,000, within Int32. Tokens are random and
    ''' are not checked against existing ones.
    ''' </summary>
    Public Function randomToken() As Integer
        ' crea token aleatorio de 8 digitos de longitud
        Try
            Dim generator As New Random
            Dim result As Integer
            result = generator.Next(1, 1000000)
            Dim formattedNumber As String = result.ToString("000000")

            Const glyphs As String = "123456789"
            Const charsLen As Integer = 9

            Static random As New Random
            Dim output As New Text.StringBuilder

            For i = 1 To 8
                Dim glyphpos As Integer = random.Next(0, charsLen)
                output.Append(glyphs.Substring(glyphpos, 1))
            Next
            Return CInt(output.ToString)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Works on a copy, so the input table is left unchanged. Rows whose field is DBNull are always
    ''' kept; the others are kept only when the value matches valoraFiltrar ignoring case, e.g.
    ''' token 12345678 matches "12345678".
    ''' </summary>
    Public Function ObtieneTabladeFiltrosSolodeCampoFiltrado(ByVal p_tablaaFiltrar As System.Data.DataTable, ByVal campoaFiltrar As String, ByVal valoraFiltrar As String) As DataTable
        'funcion que devuelve una TABLA Filtrada unicamente por el campo especificado
        'Ejemplo filtrar para el ERP360 por el campo token.
        '*****************************
        Try
            Dim tablaRetorno As New DataTable()
            Dim valorActualCampoFiltro As String = Nothing

            tablaRetorno = p_tablaaFiltrar.Copy

            ' Walks backwards because Delete removes rows in Added state at once, which would
            ' shift later indexes in a forward loop.
            For r As Integer = tablaRetorno.Rows.Count - 1 To 0 Step -1
                Dim row As DataRow = tablaRetorno.Rows(r)

                If Not IsDBNull(row(campoaFiltrar)) = True Then
                    ' The field value is converted to String, so numeric columns such as token are
                    ' compared by their text form.
                    valorActualCampoFiltro = row(campoaFiltrar)

                    If valorActualCampoFiltro.ToUpper <> valoraFiltrar.ToUpper Then
                        ' Rows not in Added state are only marked Deleted and stay in Rows until
                        ' AcceptChanges is called.
                        row.Delete()
                    End If
                End If

            Next

            Return tablaRetorno

        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try
    End Function


End Module
