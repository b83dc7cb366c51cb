' Fills a filter DataTable with rows tagged with a token, one row per non-empty value, taken
' either from tree list nodes walked by an enumerator or from a single value. Each row gets the
' token in column "token" and the value in a column named by the caller. Any error is rethrown as
' a new Exception whose message is the original message followed by the current method's
' signature.
Imports DevExpress.XtraTreeList.Nodes

Module Module_FiltrosGeneralesCubos


    Public Sub registraCampoenTablaFiltroReportesDesdeIEnumerator(v_arbolfuente As String, p_token As Integer, ByVal nombreColumnaaLlenar As String, tablaFiltrosaLlenar As DataTable, p_enumeradorSC As IEnumerator, nombreCampoEnArbol As String)
        Try
            Dim TipoNodo As String = Nothing
            ' The enumerator is consumed from its current position, so a caller reusing it must
            ' reset or recreate it first.
            While p_enumeradorSC.MoveNext()
                Dim nodoSC As TreeListNode = p_enumeradorSC.Current
                If Not String.IsNullOrEmpty(nodoSC.GetValue(nombreCampoEnArbol).ToString) Then
                    Dim fila As DataRow = tablaFiltrosaLlenar.NewRow
                    fila.Item("token") = p_token
                    tablaFiltrosaLlenar.Rows.Add(fila)
                    ' For the population tree, the row is already added, so nodes whose "TIPO" is
                    ' not "POBLACION" get their row removed again and only population nodes keep
                    ' one.
                    If v_arbolfuente.Equals("TreeList_EstructuraGeograficaPoblaciones") Then
                        TipoNodo = nodoSC.GetValue("TIPO")
                        If TipoNodo.Equals("POBLACION") Then
                            fila(nombreColumnaaLlenar) = nodoSC.GetValue(nombreCampoEnArbol).ToString
                        ElseIf Not TipoNodo.Equals("POBLACION") Then
                            tablaFiltrosaLlenar.Rows.Remove(fila)
                        End If
                    Else
                        fila(nombreColumnaaLlenar) = nodoSC.GetValue(nombreCampoEnArbol).ToString
                    End If


                End If
            End While
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally
        End Try
    End Sub

    Public Sub registraCampoenTablaFiltroReportesDesdeCampo(p_token As Integer, tablaFiltrosaLlenar As DataTable, ByVal nombreColumnaaLlenar As String, ValorCampoaLLenar As String)
        Try
            ' A Nothing or empty value adds no row, so the table is left unchanged.
            If Not String.IsNullOrEmpty(ValorCampoaLLenar) Then
                Dim fila As DataRow = tablaFiltrosaLlenar.NewRow
                fila.Item("token") = p_token
                fila.Item(nombreColumnaaLlenar) = ValorCampoaLLenar
                tablaFiltrosaLlenar.Rows.Add(fila)
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally
        End Try
    End Sub

End Module
