' Stand-in for SQL Server: value conversions and the T-SQL built-in functions, registered as SQLite functions.
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Public Class ErrorSql
    Inherits Exception
    Public Numero As Integer, Clase As Integer, Proc As String = "", Linea As Integer
    Sub New(numero As Integer, mensaje As String, Optional clase As Integer = 16)
        MyBase.New(mensaje)
        Me.Numero = numero : Me.Clase = clase
    End Sub
End Class

Public Module Valores
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly Meses As String() = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    Private ReadOnly Dias As String() = {"Domingo", "Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado"}
    Private ReadOnly Formatos As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyyMMdd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyy-M-d", "d/M/yyyy", "d/M/yyyy H:mm:ss", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "d/M/yyyy h:mm:ss tt"}

    Public ReadOnly TiposFecha As String() = {"date", "datetime", "datetime2", "smalldatetime"}

    ''' <summary>Date text in one comparable form (collation FECHA): '2025-12-31' equals '2025-12-31 00:00:00'.</summary>
    Public Function NormalFecha(s As String) As String
        If s IsNot Nothing AndAlso s.Length = 8 AndAlso s.All(AddressOf Char.IsDigit) Then s = s.Substring(0, 4) & "-" & s.Substring(4, 2) & "-" & s.Substring(6)
        If s Is Nothing OrElse s.Length < 10 OrElse s(4) <> "-"c OrElse s(7) <> "-"c Then Return s
        If s.Length = 10 Then Return s & " 00:00:00"
        If s(10) = "T"c Then s = s.Substring(0, 10) & " " & s.Substring(11).TrimEnd("Z"c)
        If s.Length = 16 Then Return s & ":00"
        If s.Length > 19 AndAlso s(19) = "."c Then s = s.TrimEnd("0"c).TrimEnd("."c)
        Return s
    End Function

    Public Function TextoFecha(f As DateTime) As String
        Return f.ToString(If(f.Millisecond <> 0, "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss"), Inv)
    End Function

    Public Function AFecha(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is Long AndAlso CLng(v) > 10000100 Then v = v.ToString() ' 'yyyyMMdd' turned into a number by the column's affinity
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return New DateTime(1900, 1, 1).AddDays(CDbl(v))
        Dim s = CStr(v).Trim()
        Dim f As DateTime
        If DateTime.TryParseExact(s, Formatos, Inv, DateTimeStyles.AllowWhiteSpaces, f) Then Return f
        If DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, f) Then Return f
        If DateTime.TryParse(s, New CultureInfo("es-ES"), DateTimeStyles.AllowWhiteSpaces, f) Then Return f
        Throw New ErrorSql(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    Public Function ALong(v As Object) As Long
        If TypeOf v Is Long Then Return CLng(v)
        If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        If TypeOf v Is String Then
            Dim d As Decimal
            ' Text with a fraction or exponent is accepted and truncated, so '1.5' gives 1 and
            ' '1e3' gives 1000. SQL Server raises error 245 when converting such text to int.
            If Decimal.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then Return CLng(Math.Truncate(d))
            Throw New ErrorSql(245, "Conversion failed when converting the nvarchar value '" & CStr(v) & "' to data type int.")
        End If
        Return Convert.ToInt64(v, Inv)
    End Function

    Public Function ADouble(v As Object) As Double
        If TypeOf v Is String Then
            Dim d As Double
            If Double.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then Return d
            Throw New ErrorSql(8114, "Error converting data type nvarchar to numeric.")
        End If
        Return Convert.ToDouble(v, Inv)
    End Function

    Public Function ADecimal(v As Object) As Decimal
        If TypeOf v Is String Then Return CDec(ADouble(v))
        If TypeOf v Is Double Then Return CDec(Math.Round(CDbl(v), 10))
        Return Convert.ToDecimal(v, Inv)
    End Function

    Public Function ATexto(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.############", Inv)
        If TypeOf v Is Byte() Then Return Text.Encoding.UTF8.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    Public Function EsNulo(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ''' <summary>Value as SQLite keeps it (long, double, text, blob) for the declared T-SQL type.</summary>
    Public Function Coaccionar(v As Object, t As TipoSql) As Object
        If EsNulo(v) Then Return DBNull.Value
        If t Is Nothing Then Return Interno(v)
        Select Case t.Nombre
            Case "int", "bigint", "smallint", "tinyint", "bit" : Return ALong(If(t.Nombre = "bit" AndAlso TypeOf v Is Double, If(CDbl(v) <> 0, 1L, 0L), v))
            Case "decimal", "numeric", "money", "smallmoney"
                ' Exact numeric types are kept as Double, so digits past about 15 significant
                ' places are lost. SQL Server keeps decimal values exact.
                Return CDbl(Math.Round(ADecimal(v), Math.Min(t.Escala, 28), MidpointRounding.AwayFromZero))
            Case "float", "real" : Return ADouble(v)
            Case "datetime", "datetime2", "smalldatetime", "datetimeoffset" : Return TextoFecha(AFecha(v))
            Case "date" : Return TextoFecha(AFecha(v).Date)
            Case "varbinary", "binary", "image" : Return If(TypeOf v Is Byte(), v, Text.Encoding.UTF8.GetBytes(ATexto(v)))
            Case "uniqueidentifier" : Return ATexto(v)
        End Select
        If t.EsTexto() Then
            Dim s = If(TypeOf v Is String, CStr(v), ATexto(Interno(v)))
            If t.Largo > 0 AndAlso s.Length > t.Largo AndAlso t.Nombre.Contains("char") Then s = s.Substring(0, t.Largo)
            Return s
        End If
        Return Interno(v)
    End Function

    Public Function Interno(v As Object) As Object
        If EsNulo(v) Then Return DBNull.Value
        Select Case True
            Case TypeOf v Is Boolean : Return If(CBool(v), 1L, 0L)
            Case TypeOf v Is Integer, TypeOf v Is Short, TypeOf v Is Byte : Return CLng(v)
            Case TypeOf v Is Decimal, TypeOf v Is Single : Return CDbl(v)
            Case TypeOf v Is DateTime : Return TextoFecha(CDate(v))
            Case TypeOf v Is Guid : Return v.ToString()
        End Select
        Return v
    End Function

    Private Function Num(v As Object) As Object
        If TypeOf v Is String Then
            Dim l As Long
            If Long.TryParse(CStr(v).Trim(), NumberStyles.Integer, Inv, l) Then Return l
            Return ADouble(v)
        End If
        Return v
    End Function

    ''' <summary>T-SQL "+": concatenation when both are text, date plus days, otherwise addition.</summary>
    Public Function Sumar(a As Object, b As Object) As Object
        If EsNulo(a) OrElse EsNulo(b) Then Return DBNull.Value
        If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
        ' Non-numeric text plus a number is concatenated here, so 'abc' + 1 gives 'abc1'. SQL
        ' Server converts the text to the number's type and raises a conversion error.
        If TypeOf a Is String AndAlso Not IsNumeric(a) Then
            If CStr(a).Length >= 10 AndAlso Text.RegularExpressions.Regex.IsMatch(CStr(a), "^\d{4}-\d\d-\d\d") Then Return TextoFecha(AFecha(a).AddDays(ADouble(b)))
            Return CStr(a) & ATexto(b)
        End If
        If TypeOf b Is String AndAlso Not IsNumeric(b) Then Return ATexto(a) & CStr(b)
        a = Num(a) : b = Num(b)
        If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
        Return ADouble(a) + ADouble(b)
    End Function

    Public Function Convertir(v As Object, tipo As String) As Object
        If EsNulo(v) Then Return DBNull.Value
        Dim t = TipoSql.Desde(tipo)
        If t.EsTexto() AndAlso TypeOf v Is Double AndAlso Math.Floor(CDbl(v)) = CDbl(v) AndAlso Math.Abs(CDbl(v)) < 1.0E+15 Then Return CLng(v).ToString(Inv)
        If t.EsTexto() AndAlso t.Largo = 4000 AndAlso Not tipo.Contains("("c) Then t.Largo = 30
        Return Coaccionar(v, t)
    End Function

    ''' <summary>CONVERT with a date style (23, 103, 104, 112, 120, 121) to text; other cases as CAST.</summary>
    Public Function ConvertirEstilo(v As Object, tipo As String, estilo As Object) As Object
        ' The style is used only to format ISO date text into a text type. A call such as
        ' CONVERT(date, '31/12/2024', 103) ignores the style and falls back to CAST, unlike SQL
        ' Server, which uses style 103 to read dd/mm/yyyy.
        If EsNulo(v) OrElse EsNulo(estilo) OrElse Not TipoSql.Desde(tipo).EsTexto() OrElse Not (TypeOf v Is String AndAlso Text.RegularExpressions.Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d")) Then Return Convertir(v, tipo)
        Dim f = AFecha(v)
        Select Case ALong(estilo)
            Case 103 : Return f.ToString("dd/MM/yyyy", Inv)
            Case 104 : Return f.ToString("dd.MM.yyyy", Inv)
            Case 112 : Return f.ToString("yyyyMMdd", Inv)
            Case 23 : Return f.ToString("yyyy-MM-dd", Inv)
            Case 120 : Return f.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 121 : Return f.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        End Select
        Return Convertir(v, tipo)
    End Function

    Private Function Parte(p As Object) As String
        Dim s = CStr(p).ToLowerInvariant()
        Select Case s
            Case "yy", "yyyy", "year" : Return "y"
            Case "qq", "q", "quarter" : Return "q"
            Case "mm", "m", "month" : Return "m"
            Case "dd", "d", "day", "dy", "y", "dayofyear" : Return "d"
            Case "wk", "ww", "week" : Return "w"
            Case "dw", "weekday" : Return "dw"
            Case "hh", "hour" : Return "h"
            Case "mi", "n", "minute" : Return "n"
            Case "ss", "s", "second" : Return "s"
        End Select
        Return s
    End Function

    Public Function DateAdd(p As Object, n As Object, f As Object) As Object
        If EsNulo(n) OrElse EsNulo(f) Then Return DBNull.Value
        Dim d = AFecha(f), k = CInt(ALong(n))
        Select Case Parte(p)
            Case "y" : d = d.AddYears(k)
            Case "q" : d = d.AddMonths(3 * k)
            Case "m" : d = d.AddMonths(k)
            Case "w" : d = d.AddDays(7 * k)
            Case "h" : d = d.AddHours(k)
            Case "n" : d = d.AddMinutes(k)
            Case "s" : d = d.AddSeconds(k)
            Case Else : d = d.AddDays(k)
        End Select
        Return TextoFecha(d)
    End Function

    Public Function DateDiff(p As Object, a As Object, b As Object) As Object
        If EsNulo(a) OrElse EsNulo(b) Then Return DBNull.Value
        Dim x = AFecha(a), y = AFecha(b)
        Select Case Parte(p)
            Case "y" : Return CLng(y.Year - x.Year)
            Case "q" : Return CLng((y.Year * 4 + (y.Month - 1) \ 3) - (x.Year * 4 + (x.Month - 1) \ 3))
            Case "m" : Return CLng(y.Year * 12 + y.Month - x.Year * 12 - x.Month)
            ' Weeks, hours, minutes and seconds are floored elapsed time, not boundaries crossed
            ' as in SQL Server. Saturday 2024-01-06 to Sunday 2024-01-07 gives 0 weeks here and 1
            ' in SQL Server, and 10:59 to 11:00 gives 0 hours here and 1 there.
            Case "w" : Return CLng(Math.Floor((y.Date - x.Date).TotalDays / 7))
            Case "h" : Return CLng(Math.Floor((y - x).TotalHours))
            Case "n" : Return CLng(Math.Floor((y - x).TotalMinutes))
            Case "s" : Return CLng(Math.Floor((y - x).TotalSeconds))
        End Select
        Return CLng((y.Date - x.Date).TotalDays)
    End Function

    Public Function DatePart(p As Object, f As Object, nombre As Boolean) As Object
        If EsNulo(f) Then Return DBNull.Value
        Dim d = AFecha(f)
        Select Case Parte(p)
            Case "y" : Return If(nombre, CObj(d.Year.ToString()), d.Year)
            Case "q" : Return CLng((d.Month - 1) \ 3 + 1)
            Case "m" : Return If(nombre, CObj(Meses(d.Month - 1)), CLng(d.Month))
            ' The weekday is always counted with Sunday as 1, which is SQL Server's us_english
            ' default. SET DATEFIRST, which SQL Server honours, has no effect here.
            Case "dw" : Return If(nombre, CObj(Dias(d.DayOfWeek)), CLng(d.DayOfWeek) + 1)
            Case "h" : Return CLng(d.Hour)
            Case "n" : Return CLng(d.Minute)
            Case "s" : Return CLng(d.Second)
            Case "w" : Return CLng(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
        End Select
        ' dayofyear (dy, y) falls through to the day of the month, so 2024-02-01 gives 1 here,
        ' where SQL Server's DATEPART gives 32.
        Return If(nombre, CObj(d.Day.ToString()), CLng(d.Day))
    End Function

    Private Function F1(f As Func(Of Object, Object)) As Func(Of Object(), Object)
        Return Function(a) f(a(0))
    End Function

    ''' <summary>Registers the T-SQL built-ins on a SQLite connection.</summary>
    Public Sub Registrar(cn As SqliteConnection, m As Motor)
        cn.CreateCollation("FECHA", New Comparison(Of String)(Function(a, b) String.CompareOrdinal(NormalFecha(a), NormalFecha(b))))
        cn.CreateFunction(Of Object, Object, Object)("tsql_add", Function(a, b) Sumar(a, b))
        cn.CreateFunction(Of Object, String, Object)("tsql_cast", Function(v, t) Convertir(v, t))
        cn.CreateFunction(Of Object, String, Object, Object)("tsql_convert", Function(v, t, s) ConvertirEstilo(v, t, s))
        ' GETDATE es datetime: redondeado a 1/300 s, como lo lee y lo devuelve el protocolo; el mismo en toda la sentencia.
        cn.CreateFunction(Of Object)("tsql_getdate", Function()
                                                         Dim a = DateTime.Now
                                                         If m.Ahora Is Nothing Then m.Ahora = TextoFecha(a.Date.AddMilliseconds(Math.Round(Math.Round(a.TimeOfDay.TotalMilliseconds * 0.3) / 0.3)))
                                                         Return m.Ahora
                                                     End Function)
        cn.CreateFunction(Of Object)("tsql_newid", Function() Guid.NewGuid().ToString())
        cn.CreateFunction(Of Object, Object, Object, Object)("tsql_dateadd", Function(p, n, f) DateAdd(p, n, f))
        cn.CreateFunction(Of Object, Object, Object, Object)("tsql_datediff", Function(p, a, b) DateDiff(p, a, b))
        cn.CreateFunction(Of Object, Object, Object)("tsql_datename", Function(p, f) DatePart(p, f, True))
        cn.CreateFunction(Of Object, Object, Object)("tsql_datepart", Function(p, f) DatePart(p, f, False))
        cn.CreateFunction(Of Object, Object)("tsql_year", Function(f) If(EsNulo(f), DBNull.Value, CObj(CLng(AFecha(f).Year))))
        cn.CreateFunction(Of Object, Object)("tsql_month", Function(f) If(EsNulo(f), DBNull.Value, CObj(CLng(AFecha(f).Month))))
        cn.CreateFunction(Of Object, Object)("tsql_day", Function(f) If(EsNulo(f), DBNull.Value, CObj(CLng(AFecha(f).Day))))
        cn.CreateFunction(Of Object, Object)("tsql_eomonth", Function(f) If(EsNulo(f), DBNull.Value, CObj(TextoFecha(New DateTime(AFecha(f).Year, AFecha(f).Month, 1).AddMonths(1).AddDays(-1)))))
        cn.CreateFunction(Of Object, Object, Object, Object)("tsql_datefromparts", Function(y, mo, d) If(EsNulo(y) OrElse EsNulo(mo) OrElse EsNulo(d), DBNull.Value, CObj(TextoFecha(New DateTime(CInt(ALong(y)), CInt(ALong(mo)), CInt(ALong(d)))))))
        cn.CreateFunction(Of Object, Object, Object)("tsql_left", Function(s, n) If(EsNulo(s), DBNull.Value, CObj(Strings.Left(ATexto(s), CInt(ALong(n))))))
        cn.CreateFunction(Of Object, Object, Object)("tsql_right", Function(s, n) If(EsNulo(s), DBNull.Value, CObj(Strings.Right(ATexto(s), CInt(ALong(n))))))
        cn.CreateFunction(Of Object, Object)("tsql_len", Function(s) If(EsNulo(s), DBNull.Value, CObj(CLng(ATexto(s).TrimEnd(" "c).Length))))
        cn.CreateFunction(Of Object, Object, Object)("tsql_charindex", Function(a, b) If(EsNulo(a) OrElse EsNulo(b), DBNull.Value, CObj(CLng(ATexto(b).IndexOf(ATexto(a), StringComparison.OrdinalIgnoreCase) + 1))))
        cn.CreateFunction(Of Object, Object)("tsql_isnumeric", Function(s) If(Not EsNulo(s) AndAlso IsNumeric(ATexto(s)), 1L, 0L))
        cn.CreateFunction(Of Object, Object)("tsql_ceiling", Function(s) If(EsNulo(s), DBNull.Value, CObj(Math.Ceiling(ADouble(s)))))
        cn.CreateFunction(Of Object, Object)("tsql_floor", Function(s) If(EsNulo(s), DBNull.Value, CObj(Math.Floor(ADouble(s)))))
        cn.CreateFunction(Of Object, Object, Object)("tsql_power", Function(a, b) If(EsNulo(a) OrElse EsNulo(b), DBNull.Value, CObj(Math.Pow(ADouble(a), ADouble(b)))))
        cn.CreateFunction(Of Object)("tsql_concat", New Func(Of Object(), Object)(Function(a) String.Concat(a.Select(Function(x) If(EsNulo(x), "", ATexto(x))))))
        cn.CreateFunction(Of Object)("tsql_object_id", New Func(Of Object(), Object)(Function(a) m.IdObjeto(ATexto(a(0)))))
        ' Every known schema and every known table type gets the id 1, while SQL Server returns
        ' each object's own id.
        cn.CreateFunction(Of Object, Object)("tsql_schema_id", Function(a) If(m.Cat.Esquemas.Contains(ATexto(a)), CObj(1L), DBNull.Value))
        cn.CreateFunction(Of Object)("tsql_type_id", New Func(Of Object(), Object)(Function(a) If(m.Cat.TipoTabla(ATexto(a(0))) IsNot Nothing, CObj(1L), DBNull.Value)))
    End Sub
End Module
