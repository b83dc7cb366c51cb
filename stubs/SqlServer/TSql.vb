' Stand-in for SQL Server: T-SQL tokens, statements and their translation into SQLite.
Imports System.Text

Public Enum TT
    Palabra
    Nombre
    Cadena
    Numero
    Variable
    Simbolo
End Enum

Public Class Tok
    Public Tipo As TT
    Public Texto As String
    Public Linea As Integer
    Public ReadOnly Property Up As String
        Get
            Return If(Tipo = TT.Palabra, Texto.ToUpperInvariant(), If(Tipo = TT.Simbolo, Texto, ""))
        End Get
    End Property
    Public Function Es(ParamArray p As String()) As Boolean
        Return (Tipo = TT.Palabra OrElse Tipo = TT.Simbolo) AndAlso p.Contains(Up)
    End Function
End Class

Public Class Sentencia
    Public Tipo As String
    Public Toks As New List(Of Tok)
    Public Cond As List(Of Tok)
    Public Hijos As New List(Of Sentencia)
    Public Linea As Integer
End Class

Public Module TSql
    <ThreadStatic> Public Origen As String
    Public Function Tokenizar(s As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, linea = 1, n = s.Length
        While i < n
            Dim c = s(i)
            If c = vbLf Then linea += 1
            If Char.IsWhiteSpace(c) Then i += 1 : Continue While
            If c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim prof = 0
                Do
                    If i + 1 < n AndAlso s(i) = "/"c AndAlso s(i + 1) = "*"c Then prof += 1 : i += 2 : Continue Do
                    If i + 1 < n AndAlso s(i) = "*"c AndAlso s(i + 1) = "/"c Then prof -= 1 : i += 2 : If prof = 0 Then Exit Do Else Continue Do
                    If i >= n Then Exit Do
                    If s(i) = vbLf Then linea += 1
                    i += 1
                Loop
                Continue While
            End If
            Dim t As New Tok With {.Linea = linea}
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    If s(i) = vbLf Then linea += 1
                    sb.Append(s(i)) : i += 1
                End While
                t.Tipo = TT.Cadena : t.Texto = sb.ToString()
            ElseIf c = "["c OrElse c = """"c Then
                Dim fin = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If s(i) = fin Then
                        If i + 1 < n AndAlso s(i + 1) = fin Then sb.Append(fin) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(s(i)) : i += 1
                End While
                t.Tipo = TT.Nombre : t.Texto = sb.ToString()
            ElseIf c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@#$".Contains(s(j))) : j += 1 : End While
                t.Tipo = TT.Variable : t.Texto = s.Substring(i, j - i).ToLowerInvariant() : i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                Dim j = i
                If c = "0"c AndAlso i + 1 < n AndAlso (s(i + 1) = "x"c OrElse s(i + 1) = "X"c) Then
                    j += 2
                    While j < n AndAlso Uri.IsHexDigit(s(j)) : j += 1 : End While
                    t.Tipo = TT.Numero : t.Texto = "X'" & s.Substring(i + 2, j - i - 2) & "'" : i = j
                Else
                    While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c OrElse ((s(j) = "e"c OrElse s(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(s(j + 1)) OrElse s(j + 1) = "-"c))) : j += 1 : End While
                    t.Tipo = TT.Numero : t.Texto = s.Substring(i, j - i) : i = j
                End If
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_#$@".Contains(s(j))) : j += 1 : End While
                t.Tipo = TT.Palabra : t.Texto = s.Substring(i, j - i) : i = j
                If t.Texto.StartsWith("#") Then t.Tipo = TT.Nombre
            Else
                Dim dos = If(i + 1 < n, s.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "+=", "-=", "*=", "/=", "!<", "!>"}.Contains(dos) Then
                    t.Texto = dos : i += 2
                Else
                    t.Texto = c.ToString() : i += 1
                End If
                t.Tipo = TT.Simbolo
            End If
            r.Add(t)
        End While
        Return r
    End Function

    Private ReadOnly Inicio As New HashSet(Of String) From {"SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "IF", "ELSE", "WHILE", "BEGIN", "END", "RETURN",
        "EXEC", "EXECUTE", "PRINT", "RAISERROR", "THROW", "COMMIT", "ROLLBACK", "BREAK", "CONTINUE", "CREATE", "ALTER", "DROP", "TRUNCATE", "GO", "MERGE", "WITH", "SAVE"}

    ''' <summary>Parses T-SQL text into statements.</summary>
    Public Function Analizar(toks As List(Of Tok)) As List(Of Sentencia)
        Dim p As New Analizador With {.T = toks}
        Dim r As New List(Of Sentencia)
        While p.I < toks.Count
            Dim s = p.Sent()
            If s IsNot Nothing Then r.Add(s)
        End While
        Return r
    End Function

    Private Class Analizador
        Public T As List(Of Tok)
        Public I As Integer
        Function Ver(Optional k As Integer = 0) As Tok
            Return If(I + k < T.Count, T(I + k), New Tok With {.Tipo = TT.Simbolo, .Texto = ""})
        End Function

        ''' <summary>Tokens up to the end of one statement (or expression when esExpr).</summary>
        Function Tomar(esExpr As Boolean) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim prof = 0, casos = 0
            Dim primero = If(I < T.Count, T(I).Up, "")
            Dim vistoSet = False, vistoSel = False, vistoValues = False
            While I < T.Count
                Dim k = T(I)
                If k.Tipo = TT.Simbolo Then
                    If k.Texto = "(" Then prof += 1
                    If k.Texto = ")" Then
                        If prof = 0 Then Exit While
                        prof -= 1
                    End If
                    If k.Texto = ";" AndAlso prof = 0 Then Exit While
                    If esExpr AndAlso k.Texto = "," AndAlso prof = 0 Then Exit While
                ElseIf k.Tipo = TT.Palabra AndAlso prof = 0 Then
                    Dim u = k.Up
                    If u = "CASE" Then casos += 1
                    If u = "VALUES" Then vistoValues = True
                    If u = "END" AndAlso casos > 0 Then
                        casos -= 1
                    ElseIf r.Count > 0 AndAlso Inicio.Contains(u) AndAlso Not (u = "ELSE" AndAlso casos > 0) Then
                        Dim prev = r(r.Count - 1).Up
                        Dim sigue = False
                        If primero = "WITH" AndAlso prev = ")" AndAlso Not esExpr AndAlso {"SELECT", "INSERT", "UPDATE", "DELETE"}.Contains(u) Then sigue = True : primero = u
                        If u = "SELECT" AndAlso (prev = "UNION" OrElse prev = "ALL" OrElse prev = "INTERSECT" OrElse prev = "EXCEPT") Then sigue = True
                        If u = "SELECT" AndAlso primero = "INSERT" AndAlso Not vistoSel AndAlso Not vistoValues AndAlso Not esExpr Then sigue = True : vistoSel = True
                        If u = "SET" AndAlso primero = "UPDATE" AndAlso Not vistoSet AndAlso Not esExpr Then sigue = True : vistoSet = True
                        If u = "WITH" AndAlso Ver(1).Texto = "(" Then sigue = True
                        If u = "DELETE" AndAlso (prev = "ON" OrElse prev = "DELETE") Then sigue = True
                        If u = "UPDATE" AndAlso prev = "ON" Then sigue = True
                        If u = "DROP" AndAlso primero = "ALTER" Then sigue = True
                        If Not sigue Then Exit While
                    End If
                End If
                r.Add(k) : I += 1
            End While
            Return r
        End Function

        Function Nueva(tipo As String) As Sentencia
            Return New Sentencia With {.Tipo = tipo, .Linea = Ver().Linea}
        End Function

        Function Sent() As Sentencia
            Dim k = Ver()
            If k.Texto = ";" Then I += 1 : Return Nothing
            Dim u = k.Up
            Dim s = Nueva(u)
            Select Case u
                Case "BEGIN"
                    Dim u1 = Ver(1).Up
                    If u1 = "TRAN" OrElse u1 = "TRANSACTION" Then
                        I += 2 : If Ver().Tipo = TT.Palabra AndAlso Not Inicio.Contains(Ver().Up) Then I += 1
                        s.Tipo = "TRAN" : s.Toks.Add(k) : Return s
                    End If
                    If u1 = "TRY" Then
                        I += 2
                        s.Tipo = "TRY"
                        s.Hijos.Add(Bloque("TRY"))
                        If Ver().Up = "BEGIN" AndAlso Ver(1).Up = "CATCH" Then I += 2 : s.Hijos.Add(Bloque("CATCH")) Else s.Hijos.Add(New Sentencia With {.Tipo = "BLOQUE"})
                        Return s
                    End If
                    I += 1
                    Return Bloque("")
                Case "IF", "WHILE"
                    I += 1
                    s.Cond = Tomar(False)
                    s.Hijos.Add(SentNoNula())
                    If u = "IF" Then
                        While Ver().Texto = ";" : I += 1 : End While
                        If Ver().Up = "ELSE" Then I += 1 : s.Hijos.Add(SentNoNula())
                    End If
                    Return s
                Case "COMMIT", "ROLLBACK", "SAVE"
                    I += 1
                    If Ver().Up = "TRAN" OrElse Ver().Up = "TRANSACTION" OrElse Ver().Up = "WORK" Then I += 1
                    If Ver().Tipo = TT.Palabra AndAlso Not Inicio.Contains(Ver().Up) Then I += 1
                    s.Tipo = "TRAN" : s.Toks.Add(k) : Return s
                Case "BREAK", "CONTINUE", "GO"
                    I += 1 : Return s
                Case "CREATE", "ALTER"
                    Dim j = 1
                    If Ver(1).Up = "OR" Then j = 3
                    Dim obj = Ver(j).Up
                    If obj = "PROC" OrElse obj = "PROCEDURE" OrElse obj = "FUNCTION" OrElse obj = "VIEW" OrElse obj = "TRIGGER" Then
                        s.Tipo = "DEF"
                        While I < T.Count AndAlso Not (Ver().Up = "GO") : s.Toks.Add(T(I)) : I += 1 : End While
                        Return s
                    End If
                    s.Tipo = "DDL"
                    s.Toks = Tomar(False)
                    Return s
                Case "DROP", "TRUNCATE"
                    s.Tipo = "DDL" : s.Toks = Tomar(False) : Return s
            End Select
            If k.Tipo <> TT.Palabra OrElse Not Inicio.Contains(u) OrElse u = "END" OrElse u = "ELSE" Then
                ' A token that cannot start a statement is written to standard error and skipped,
                ' and parsing carries on. SQL Server would reject the batch with a syntax error
                ' instead.
                Console.Error.WriteLine(Origen & "skipped token '" & k.Texto & "' line " & k.Linea)
                I += 1 : Return Nothing
            End If
            s.Toks = Tomar(False)
            Dim li = Motor.InicioLista(s.Toks)
            If (u = "SELECT" OrElse u = "WITH") AndAlso s.Toks.Count > li + 1 AndAlso s.Toks(li).Tipo = TT.Variable AndAlso s.Toks(li + 1).Es("=", "+=") Then s.Tipo = "SELASIG"
            If u = "INSERT" OrElse u = "UPDATE" OrElse u = "DELETE" OrElse u = "MERGE" Then s.Tipo = "SQL"
            If (u = "SELECT" OrElse u = "WITH") AndAlso s.Tipo <> "SELASIG" Then s.Tipo = "SQL"
            Return s
        End Function

        Function SentNoNula() As Sentencia
            While I < T.Count
                Dim s = Sent()
                If s IsNot Nothing Then Return s
            End While
            Return New Sentencia With {.Tipo = "BLOQUE"}
        End Function

        Function Bloque(fin As String) As Sentencia
            Dim b As New Sentencia With {.Tipo = "BLOQUE"}
            While I < T.Count
                If Ver().Up = "END" Then
                    I += 1
                    If fin <> "" AndAlso Ver().Up = fin Then I += 1
                    Exit While
                End If
                Dim s = Sent()
                If s IsNot Nothing Then b.Hijos.Add(s)
            End While
            Return b
        End Function
    End Class

    ''' <summary>Splits at top-level commas.</summary>
    Public Function PartirComas(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim prof = 0
        For Each k In toks
            If k.Texto = "(" AndAlso k.Tipo = TT.Simbolo Then prof += 1
            If k.Texto = ")" AndAlso k.Tipo = TT.Simbolo Then prof -= 1
            If prof = 0 AndAlso k.Tipo = TT.Simbolo AndAlso k.Texto = "," Then r.Add(New List(Of Tok)) Else r(r.Count - 1).Add(k)
        Next
        If r(r.Count - 1).Count = 0 Then r.RemoveAt(r.Count - 1)
        Return r
    End Function

    Public Function Q(s As String) As String
        Return """" & s.Replace("""", """""") & """"
    End Function

    Public Function Texto(toks As IEnumerable(Of Tok)) As String
        Return String.Join(" ", toks.Select(Function(k) If(k.Tipo = TT.Cadena, "N'" & k.Texto.Replace("'", "''") & "'", If(k.Tipo = TT.Nombre, "[" & k.Texto.Replace("]", "]]") & "]", k.Texto))))
    End Function
End Module

''' <summary>Turns a T-SQL statement into SQLite text, naming the variables it reads.</summary>
Public Class Traductor
    Public Motor As Motor
    Public Marco As Marco
    Public Usadas As New HashSet(Of String)

    Private Class Nodo
        Public K As Tok
        Public Hijos As List(Of Nodo)
    End Class

    Private Class Pieza
        Public Texto As String
        Public Up As String = ""
        Public Operando As Boolean
        Public EsFuncion As Boolean
    End Class

    Private Shared ReadOnly Separadores As New HashSet(Of String) From {"SELECT", "DISTINCT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON", "WHEN", "THEN", "ELSE", "END", "CASE",
        "IN", "IS", "LIKE", "BETWEEN", "SET", "VALUES", "ORDER", "BY", "GROUP", "HAVING", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "CROSS", "FULL", "UNION", "ALL", "INTERSECT",
        "EXCEPT", "LIMIT", "ASC", "DESC", "INTO", "INSERT", "UPDATE", "DELETE", ",", "=", "<", ">", "<=", ">=", "<>", "!=", ";", "ESCAPE", "RETURN", "COLLATE"}

    ''' <summary>
    ''' GETUTCDATE and SYSDATETIME both map to tsql_getdate, so they return local time rounded to
    ''' 1/300 s. In SQL Server, GETUTCDATE returns UTC and SYSDATETIME keeps datetime2 precision.
    ''' </summary>
    Private Shared ReadOnly Renombres As New Dictionary(Of String, String) From {{"ISNULL", "ifnull"}, {"LEFT", "tsql_left"}, {"RIGHT", "tsql_right"}, {"SUBSTRING", "substr"},
        {"LEN", "tsql_len"}, {"GETDATE", "tsql_getdate"}, {"SYSDATETIME", "tsql_getdate"}, {"GETUTCDATE", "tsql_getdate"}, {"SCOPE_IDENTITY", "last_insert_rowid"},
        {"NEWID", "tsql_newid"}, {"YEAR", "tsql_year"}, {"MONTH", "tsql_month"}, {"DAY", "tsql_day"}, {"DATEFROMPARTS", "tsql_datefromparts"}, {"EOMONTH", "tsql_eomonth"},
        {"CHARINDEX", "tsql_charindex"}, {"ISNUMERIC", "tsql_isnumeric"}, {"CEILING", "tsql_ceiling"}, {"FLOOR", "tsql_floor"}, {"POWER", "tsql_power"}, {"CONCAT", "tsql_concat"},
        {"OBJECT_ID", "tsql_object_id"}, {"SCHEMA_ID", "tsql_schema_id"}, {"TYPE_ID", "tsql_type_id"}, {"COUNT_BIG", "count"}, {"STRING_AGG", "group_concat"}}
    Private Shared ReadOnly ConParte As New HashSet(Of String) From {"DATEADD", "DATEDIFF", "DATENAME", "DATEPART"}

    Private Function Arbol(toks As List(Of Tok), ByRef i As Integer) As List(Of Nodo)
        Dim r As New List(Of Nodo)
        While i < toks.Count
            Dim k = toks(i)
            i += 1
            If k.Tipo = TT.Simbolo AndAlso k.Texto = "(" Then
                r.Add(New Nodo With {.Hijos = Arbol(toks, i)})
            ElseIf k.Tipo = TT.Simbolo AndAlso k.Texto = ")" Then
                Return r
            Else
                r.Add(New Nodo With {.K = k})
            End If
        End While
        Return r
    End Function

    Public Function Traducir(toks As List(Of Tok)) As String
        Dim i = 0
        Return Nivel(Arbol(toks, i))
    End Function

    Private Function EsNombre(n As Nodo) As Boolean
        Return n.K IsNot Nothing AndAlso (n.K.Tipo = TT.Nombre OrElse n.K.Tipo = TT.Palabra)
    End Function
    Private Function EsPunto(n As Nodo) As Boolean
        Return n.K IsNot Nothing AndAlso n.K.Tipo = TT.Simbolo AndAlso n.K.Texto = "."
    End Function

    Private Function Nivel(ns As List(Of Nodo)) As String
        Dim ps As New List(Of Pieza)
        Dim limite As String = Nothing
        Dim i = 0
        While i < ns.Count
            Dim nd = ns(i)
            Dim sigGrupo = i + 1 < ns.Count AndAlso ns(i + 1).Hijos IsNot Nothing
            If nd.Hijos IsNot Nothing Then
                Dim fecha = ps.Count > 0 AndAlso ps(ps.Count - 1).EsFuncion AndAlso {"tsql_getdate", "tsql_eomonth", "tsql_datefromparts"}.Contains(ps(ps.Count - 1).Texto)
                ps.Add(New Pieza With {.Texto = "(" & Nivel(nd.Hijos) & ")" & If(fecha, " COLLATE FECHA", ""), .Operando = True}) : i += 1 : Continue While
            End If
            Dim k = nd.K
            Select Case k.Tipo
                Case TT.Palabra, TT.Nombre
                    Dim u = k.Up
                    If k.Tipo = TT.Palabra AndAlso sigGrupo Then
                        Dim hijos = ns(i + 1).Hijos
                        If u = "CAST" OrElse u = "CONVERT" Then
                            Dim expr As List(Of Nodo), tipo As List(Of Nodo), estilo As String = Nothing
                            If u = "CAST" Then
                                Dim jj = hijos.FindLastIndex(Function(h) h.K IsNot Nothing AndAlso h.K.Up = "AS")
                                expr = hijos.Take(jj).ToList() : tipo = hijos.Skip(jj + 1).ToList()
                            Else
                                Dim jj = hijos.FindIndex(Function(h) h.K IsNot Nothing AndAlso h.K.Texto = "," AndAlso h.K.Tipo = TT.Simbolo)
                                tipo = hijos.Take(jj).ToList()
                                Dim resto = hijos.Skip(jj + 1).ToList()
                                Dim j2 = resto.FindIndex(Function(h) h.K IsNot Nothing AndAlso h.K.Texto = "," AndAlso h.K.Tipo = TT.Simbolo)
                                expr = If(j2 >= 0, resto.Take(j2).ToList(), resto)
                                If j2 >= 0 Then estilo = Nivel(resto.Skip(j2 + 1).ToList())
                            End If
                            Dim tipoTexto = String.Join("", tipo.Select(Function(h) If(h.Hijos IsNot Nothing, "(" & String.Join(",", h.Hijos.Where(Function(x) x.K IsNot Nothing AndAlso x.K.Texto <> ",").Select(Function(x) x.K.Texto)) & ")", h.K.Texto)))
                            ps.Add(New Pieza With {.Texto = If(estilo Is Nothing, "tsql_cast(", "tsql_convert(") & Nivel(expr) & ", '" & tipoTexto & "'" & If(estilo Is Nothing, "", ", " & estilo) & ")" & If(TiposFecha.Contains(TipoSql.Desde(tipoTexto).Nombre), " COLLATE FECHA", ""), .Operando = True})
                            i += 2 : Continue While
                        End If
                        If ConParte.Contains(u) Then
                            Dim h2 = New List(Of Nodo)(hijos)
                            If h2.Count > 0 AndAlso h2(0).K IsNot Nothing Then h2(0) = New Nodo With {.K = New Tok With {.Tipo = TT.Cadena, .Texto = h2(0).K.Texto}}
                            ps.Add(New Pieza With {.Texto = "tsql_" & u.ToLowerInvariant() & "(" & Nivel(h2) & ")" & If(u = "DATEADD", " COLLATE FECHA", ""), .Operando = True})
                            i += 2 : Continue While
                        End If
                        If u = "STRING_SPLIT" Then
                            Dim args = PartirNodos(hijos)
                            ps.Add(New Pieza With {.Texto = "(SELECT value FROM json_each('[""' || replace(replace(replace(" & Nivel(args(0)) & ", '\', '\\'), '""', '\""'), " & Nivel(args(1)) & ", '"",""') || '""]'))", .Operando = True})
                            i += 2 : Continue While
                        End If
                        If u.StartsWith("ERROR_") Then
                            ps.Add(New Pieza With {.Texto = "@__" & u.ToLowerInvariant(), .Operando = True}) : Usadas.Add("@__" & u.ToLowerInvariant())
                            i += 2 : Continue While
                        End If
                        If Renombres.ContainsKey(u) Then
                            ps.Add(New Pieza With {.Texto = Renombres(u), .Operando = True, .EsFuncion = True}) : i += 1 : Continue While
                        End If
                        If Motor.Cat.EsFuncion("dbo." & k.Texto) Then
                            ps.Add(New Pieza With {.Texto = Motor.Cat.NombreFuncion("dbo." & k.Texto), .Operando = True, .EsFuncion = True}) : i += 1 : Continue While
                        End If
                    End If
                    If k.Tipo = TT.Palabra AndAlso u = "TOP" AndAlso i + 1 < ns.Count Then
                        limite = If(ns(i + 1).Hijos IsNot Nothing, "(" & Nivel(ns(i + 1).Hijos) & ")", ns(i + 1).K.Texto)
                        i += 2
                        ' PERCENT is dropped, so TOP 10 PERCENT becomes LIMIT 10 and returns ten
                        ' rows. SQL Server returns ten percent of the result instead.
                        If i < ns.Count AndAlso ns(i).K IsNot Nothing AndAlso ns(i).K.Up = "PERCENT" Then i += 1
                        Continue While
                    End If
                    ' Table hints such as WITH (NOLOCK) are removed and have no effect here. In
                    ' SQL Server they change locking or index choice.
                    If k.Tipo = TT.Palabra AndAlso u = "WITH" AndAlso sigGrupo AndAlso ns(i + 1).Hijos.Count > 0 AndAlso ns(i + 1).Hijos(0).K IsNot Nothing AndAlso
                        {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "TABLOCK", "READPAST", "INDEX"}.Contains(ns(i + 1).Hijos(0).K.Up) Then
                        i += 2 : Continue While
                    End If
                    If k.Tipo = TT.Palabra AndAlso u = "CURRENT_TIMESTAMP" Then ps.Add(New Pieza With {.Texto = "tsql_getdate()", .Operando = True}) : i += 1 : Continue While
                    ' dotted names: schema.object[.column]
                    Dim partes As New List(Of Tok) From {k}
                    Dim j = i
                    While j + 2 < ns.Count AndAlso EsPunto(ns(j + 1)) AndAlso (EsNombre(ns(j + 2)) OrElse EsPunto(ns(j + 2)))
                        If EsPunto(ns(j + 2)) Then partes.Add(New Tok With {.Tipo = TT.Nombre, .Texto = "dbo"}) : j += 1 : Continue While
                        partes.Add(ns(j + 2).K) : j += 2
                    End While
                    If j + 2 < ns.Count AndAlso EsPunto(ns(j + 1)) AndAlso ns(j + 2).K IsNot Nothing AndAlso ns(j + 2).K.Texto = "*" Then
                        ps.Add(New Pieza With {.Texto = NombreCompuesto(partes, False) & ".*", .Operando = True}) : i = j + 3 : Continue While
                    End If
                    If partes.Count > 1 OrElse k.Tipo = TT.Nombre Then
                        Dim grupo = j + 1 < ns.Count AndAlso ns(j + 1).Hijos IsNot Nothing
                        Dim esFun = grupo AndAlso partes.Count > 1 AndAlso Motor.Cat.EsFuncion(partes(partes.Count - 2).Texto & "." & partes(partes.Count - 1).Texto)
                        ps.Add(New Pieza With {.Texto = NombreCompuesto(partes, esFun), .Operando = True, .EsFuncion = grupo})
                        i = j + 1 : Continue While
                    End If
                    ps.Add(New Pieza With {.Texto = If(u = "ISNULL", "IS NULL", k.Texto), .Up = u, .Operando = Not Separadores.Contains(u), .EsFuncion = sigGrupo})
                Case TT.Variable
                    Dim v = k.Texto
                    Dim tv = If(Marco IsNot Nothing, Marco.TablaVariable(v), Nothing)
                    If tv IsNot Nothing Then
                        ps.Add(New Pieza With {.Texto = Q(tv), .Operando = True})
                    ElseIf v = "@@identity" Then
                        ps.Add(New Pieza With {.Texto = "last_insert_rowid()", .Operando = True})
                    Else
                        Dim p = If(v.StartsWith("@@"), "@__" & v.Substring(2), v)
                        Usadas.Add(p)
                        Dim var As Variable = Nothing
                        Dim fecha = Marco IsNot Nothing AndAlso Marco.Vars.TryGetValue(v, var) AndAlso var.Tipo IsNot Nothing AndAlso TiposFecha.Contains(var.Tipo.Nombre)
                        ps.Add(New Pieza With {.Texto = p & If(fecha, " COLLATE FECHA", ""), .Operando = True})
                    End If
                Case TT.Cadena
                    Dim lit = k.Texto
                    ' A string literal shaped like n/n/yyyy, with or without a time, is rewritten
                    ' as ISO date text even where it is used as plain text. SQL Server keeps the
                    ' literal as written and reads it as a date only when it is converted.
                    If RegularExpressions.Regex.IsMatch(lit, "^\d{1,2}/\d{1,2}/\d{4}( \d{1,2}:\d\d(:\d\d)?( [AaPp]\.? ?[Mm]\.?)?)?$") Then
                        Try : lit = TextoFecha(AFecha(lit)) : Catch : End Try
                    End If
                    ps.Add(New Pieza With {.Texto = "'" & lit.Replace("'", "''") & "'", .Operando = True})
                Case TT.Numero
                    ps.Add(New Pieza With {.Texto = k.Texto, .Operando = True})
                Case Else
                    ps.Add(New Pieza With {.Texto = k.Texto, .Up = k.Texto})
            End Select
            i += 1
        End While
        Dim r = Unir(ps)
        If limite IsNot Nothing Then r &= " LIMIT " & limite
        Return r
    End Function

    Private Shared Function PartirNodos(ns As List(Of Nodo)) As List(Of List(Of Nodo))
        Dim r As New List(Of List(Of Nodo)) From {New List(Of Nodo)}
        For Each n In ns
            If n.K IsNot Nothing AndAlso n.K.Tipo = TT.Simbolo AndAlso n.K.Texto = "," Then r.Add(New List(Of Nodo)) Else r(r.Count - 1).Add(n)
        Next
        Return r
    End Function

    Private Function NombreCompuesto(p As List(Of Tok), esFuncion As Boolean) As String
        Dim cat = Motor.Cat
        If p.Count = 1 Then Return Q(p(0).Texto)
        If esFuncion Then Return cat.NombreFuncion(p(p.Count - 2).Texto & "." & p(p.Count - 1).Texto)
        Dim ini = 0
        If p.Count >= 3 AndAlso cat.Esquemas.Contains(p(1).Texto) AndAlso Not cat.Esquemas.Contains(p(0).Texto) Then ini = 1
        If cat.Esquemas.Contains(p(ini).Texto) AndAlso p.Count > ini + 1 Then
            Dim tabla = cat.NombreTabla(p(ini).Texto, p(ini + 1).Texto)
            Return String.Join(".", {tabla}.Concat(p.Skip(ini + 2).Select(Function(x) Q(x.Texto))))
        End If
        Return String.Join(".", p.Select(Function(x) Q(x.Texto)))
    End Function

    ''' <summary>Joins the pieces of one level, turning T-SQL "+" into tsql_add.</summary>
    Private Function Unir(ps As List(Of Pieza)) As String
        Dim sb As New StringBuilder
        Dim seg As New List(Of Pieza)
        Dim vaciar = Sub()
                         If seg.Count = 0 Then Return
                         Dim tieneMas = False
                         For x = 1 To seg.Count - 1
                             If seg(x).Up = "+" AndAlso seg(x - 1).Operando Then tieneMas = True
                         Next
                         If Not tieneMas Then
                             For Each p In seg : sb.Append(p.Texto).Append(" "c) : Next
                         Else
                             Dim acc As String = Nothing, term As New StringBuilder, op As String = Nothing
                             For x = 0 To seg.Count
                                 Dim fin = x = seg.Count
                                 If Not fin AndAlso (seg(x).Up = "+" OrElse seg(x).Up = "-") AndAlso x > 0 AndAlso seg(x - 1).Operando Then fin = True
                                 If fin Then
                                     Dim t = term.ToString()
                                     If acc Is Nothing Then
                                         acc = t
                                     ElseIf op = "+" Then
                                         acc = "tsql_add(" & acc & ", " & t & ")"
                                     Else
                                         acc = acc & " - " & t
                                     End If
                                     term.Clear()
                                     If x < seg.Count Then op = seg(x).Up
                                 Else
                                     term.Append(seg(x).Texto).Append(" "c)
                                 End If
                             Next
                             sb.Append(acc).Append(" "c)
                         End If
                         seg.Clear()
                     End Sub
        For x = 0 To ps.Count - 1
            Dim p = ps(x)
            If Separadores.Contains(p.Up) Then
                vaciar() : sb.Append(p.Texto).Append(" "c)
            Else
                If seg.Count > 0 AndAlso p.Operando AndAlso seg(seg.Count - 1).Operando AndAlso Not seg(seg.Count - 1).EsFuncion Then vaciar()
                seg.Add(p)
            End If
        Next
        vaciar()
        Return sb.ToString().TrimEnd()
    End Function
End Class
