' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid.Data): sums a data source by row and column fields, not the vendor's product.
Imports DevExpress.Data.PivotGrid

Namespace DevExpress.XtraPivotGrid.Data

    ''' <summary>One computed cell: its source rows and its value per data field.</summary>
    Public Class PivotCell
        Public ReadOnly Property Rows As New List(Of DataRowView)
        Public ReadOnly Property Values As New Dictionary(Of PivotGridField, Object)
    End Class

    ''' <summary>The pivot table computed from a data view: row keys, column keys and cells.</summary>
    Public Class PivotEngine
        Public ReadOnly Property RowFields As New List(Of PivotGridField)
        Public ReadOnly Property ColumnFields As New List(Of PivotGridField)
        Public ReadOnly Property DataFields As New List(Of PivotGridField)
        Public ReadOnly Property RowKeys As New List(Of Object())
        Public ReadOnly Property ColumnKeys As New List(Of Object())
        ''' <summary>Cells by row key index (RowKeys.Count = grand total) and column key index (ColumnKeys.Count = grand total).</summary>
        Public ReadOnly Property Cells As New Dictionary(Of Long, PivotCell)

        Public Delegate Function CustomSummaryHandler(field As PivotGridField, rows As List(Of DataRowView), rowIndex As Integer, columnIndex As Integer) As Object

        Private Shared ReadOnly _exprCache As New Dictionary(Of String, DataTable)

        Public Shared Function FieldValue(row As DataRowView, f As PivotGridField) As Object
            Dim t = row.DataView.Table
            Dim name = f.DataColumnName
            Dim v As Object = Nothing
            If t.Columns.Contains(name) Then
                v = row(name)
            ElseIf f.ExpressionText <> "" Then
                v = EvalExpression(row, f.ExpressionText)
            End If
            Dim gi = f.GroupInterval
            Dim b = TryCast(f.DataBinding, DataSourceColumnBinding)
            If b IsNot Nothing AndAlso b.GroupInterval <> PivotGroupInterval.Default Then gi = b.GroupInterval
            If TypeOf v Is Date Then
                Dim d = CDate(v)
                Select Case gi
                    Case PivotGroupInterval.Date : v = d.Date
                    Case PivotGroupInterval.DateYear : v = d.Year
                    Case PivotGroupInterval.DateMonth : v = d.Month
                    Case PivotGroupInterval.DateQuarter : v = (d.Month - 1) \ 3 + 1
                End Select
            End If
            Return v
        End Function

        ' The criteria functions the program's expressions use, in the data table's expression language: Iif as IIF, and
        ' ToDecimal(x) as (x).
        Private Shared Function AsDataColumnExpression(expr As String) As String
            ' Only Iif and ToDecimal are rewritten here. The DevExpress criteria language has many
            ' more functions, such as Round or Concat, that the data table's expression language
            ' lacks, so an expression using them fails to build and gives Nothing.
            Return Text.RegularExpressions.Regex.Replace(expr, "\bToDecimal\(", "(", Text.RegularExpressions.RegexOptions.IgnoreCase).Replace("Iif(", "IIF(").Replace("iif(", "IIF(")
        End Function

        ''' <summary>
        ''' Evaluates a field expression ([Field] names, + - * /, Iif, ToDecimal) with the data table's own expression engine, in a table of its
        ''' own that holds the row's values of the columns named: the bound table gets no column (a grid showing it would rebuild
        ''' its columns mid-paint, and end a new row still pending there).
        ''' </summary>
        Public Shared Function EvalExpression(row As DataRowView, expr As String, Optional type As Type = Nothing) As Object
            Dim t = row.DataView.Table
            type = If(type, GetType(Double))
            Dim key = t.GetHashCode() & "|" & type.Name & "|" & expr
            Dim calc As DataTable = Nothing
            SyncLock _exprCache
                If Not _exprCache.TryGetValue(key, calc) Then
                    calc = New DataTable()
                    For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(expr, "\[([^\]]+)\]")
                        Dim name = m.Groups(1).Value
                        If t.Columns.Contains(name) AndAlso Not calc.Columns.Contains(name) Then calc.Columns.Add(name, t.Columns(name).DataType)
                    Next
                    Try
                        calc.Columns.Add("__expr", type, AsDataColumnExpression(expr))
                        calc.Rows.Add()
                    Catch ex As Exception
                        ' A failed expression is cached as Nothing, so every later row gives
                        ' Nothing without an error. The DevExpress criteria language evaluates
                        ' those functions instead.
                        calc = Nothing
                    End Try
                    _exprCache(key) = calc
                End If
                If calc Is Nothing Then Return Nothing
                Try
                    For i = 0 To calc.Columns.Count - 2
                        calc.Rows(0)(i) = row.Row(calc.Columns(i).ColumnName)
                    Next
                    Return calc.Rows(0)("__expr")
                Catch ex As Exception
                    Return Nothing
                End Try
            End SyncLock
        End Function

        Private Shared Function KeyOf(row As DataRowView, fields As List(Of PivotGridField)) As Object()
            Return fields.Select(Function(f) FieldValue(row, f)).ToArray()
        End Function

        Private Class KeyComparer
            Implements IEqualityComparer(Of Object())
            Public Overloads Function Equals(x() As Object, y() As Object) As Boolean Implements IEqualityComparer(Of Object()).Equals
                If x.Length <> y.Length Then Return False
                For i = 0 To x.Length - 1
                    If Not Object.Equals(If(x(i) Is DBNull.Value, Nothing, x(i)), If(y(i) Is DBNull.Value, Nothing, y(i))) Then Return False
                Next
                Return True
            End Function
            Public Overloads Function GetHashCode(obj() As Object) As Integer Implements IEqualityComparer(Of Object()).GetHashCode
                Dim h = 17
                For Each o In obj
                    h = CInt((h * 31L + If(o Is Nothing OrElse o Is DBNull.Value, 0, o.GetHashCode())) Mod Integer.MaxValue)
                Next
                Return h
            End Function
        End Class

        Private Shared Function CompareKeys(a() As Object, b() As Object, fields As List(Of PivotGridField)) As Integer
            For i = 0 To a.Length - 1
                Dim x = If(a(i) Is DBNull.Value, Nothing, a(i)), y = If(b(i) Is DBNull.Value, Nothing, b(i))
                Dim r As Integer
                If x Is Nothing AndAlso y Is Nothing Then
                    r = 0
                ElseIf x Is Nothing Then
                    r = -1
                ElseIf y Is Nothing Then
                    r = 1
                ElseIf TypeOf x Is IComparable AndAlso x.GetType() Is y.GetType() Then
                    r = DirectCast(x, IComparable).CompareTo(y)
                Else
                    r = String.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCulture)
                End If
                If fields(i).SortOrder = PivotSortOrder.Descending Then r = -r
                If r <> 0 Then Return r
            Next
            Return 0
        End Function

        Public Shared Function Ordered(fields As IEnumerable(Of PivotGridField), area As PivotArea) As List(Of PivotGridField)
            Return fields.Where(Function(f) f.Visible AndAlso f.Area = area).Select(Function(f, i) New With {f, i}).OrderBy(Function(x) If(x.f.AreaIndex < 0, Integer.MaxValue, x.f.AreaIndex)).ThenBy(Function(x) x.i).Select(Function(x) x.f).ToList()
        End Function

        Public Function CellKey(rowIndex As Integer, columnIndex As Integer) As Long
            Return CLng(rowIndex) * 1000000L + columnIndex
        End Function

        Public Function GetCell(rowIndex As Integer, columnIndex As Integer) As PivotCell
            Dim c As PivotCell = Nothing
            Cells.TryGetValue(CellKey(rowIndex, columnIndex), c)
            Return c
        End Function

        ''' <summary>Groups the rows of the view and computes each data field's summary per cell and totals.</summary>
        Public Sub Compute(view As DataView, fields As IEnumerable(Of PivotGridField), custom As CustomSummaryHandler)
            RowFields.Clear() : ColumnFields.Clear() : DataFields.Clear() : RowKeys.Clear() : ColumnKeys.Clear() : Cells.Clear()
            RowFields.AddRange(Ordered(fields, PivotArea.RowArea))
            ColumnFields.AddRange(Ordered(fields, PivotArea.ColumnArea))
            DataFields.AddRange(Ordered(fields, PivotArea.DataArea))
            If view Is Nothing Then Return
            Dim cmp As New KeyComparer()
            Dim rowIdx As New Dictionary(Of Object(), Integer)(cmp)
            Dim colIdx As New Dictionary(Of Object(), Integer)(cmp)
            Dim rowsOf As New List(Of Tuple(Of Object(), Object(), DataRowView))
            For Each rv As DataRowView In view
                If rv.IsNew Then Continue For
                Dim rk = KeyOf(rv, RowFields), ck = KeyOf(rv, ColumnFields)
                If Not rowIdx.ContainsKey(rk) Then rowIdx(rk) = rowIdx.Count
                If Not colIdx.ContainsKey(ck) Then colIdx(ck) = colIdx.Count
                rowsOf.Add(Tuple.Create(rk, ck, rv))
            Next
            RowKeys.AddRange(rowIdx.Keys.OrderBy(Function(k) k, Comparer(Of Object()).Create(Function(a, b) CompareKeys(a, b, RowFields))))
            ColumnKeys.AddRange(colIdx.Keys.OrderBy(Function(k) k, Comparer(Of Object()).Create(Function(a, b) CompareKeys(a, b, ColumnFields))))
            Dim rpos As New Dictionary(Of Object(), Integer)(cmp), cpos As New Dictionary(Of Object(), Integer)(cmp)
            For i = 0 To RowKeys.Count - 1 : rpos(RowKeys(i)) = i : Next
            For i = 0 To ColumnKeys.Count - 1 : cpos(ColumnKeys(i)) = i : Next
            Dim gr = RowKeys.Count, gc = ColumnKeys.Count
            For Each t In rowsOf
                Dim r = rpos(t.Item1), c = cpos(t.Item2)
                For Each k In {CellKey(r, c), CellKey(r, gc), CellKey(gr, c), CellKey(gr, gc)}
                    Dim cell As PivotCell = Nothing
                    If Not Cells.TryGetValue(k, cell) Then
                        cell = New PivotCell()
                        Cells(k) = cell
                    End If
                    cell.Rows.Add(t.Item3)
                Next
            Next
            For Each kv In Cells
                Dim ri = CInt(kv.Key \ 1000000L), ci = CInt(kv.Key Mod 1000000L)
                For Each f In DataFields
                    If TypeOf f.DataBinding Is PercentOfTotalBinding Then Continue For
                    ' Only Sum and CountDistinct are treated as cell aggregates in this stub. The
                    ' DevExpress expression language also has aggregates such as Count, Min, Max
                    ' and Avg, and those are not summed over the cell's rows here.
                    If SummaryCall.IsMatch(f.ExpressionText) Then
                        kv.Value.Values(f) = EvalSummaryExpression(f.ExpressionText, kv.Value.Rows, fields)
                        Continue For
                    End If
                    kv.Value.Values(f) = Summarize(f, kv.Value.Rows, ri, ci, custom)
                Next
            Next
            ' Percent-of-total fields: the cell's sum of the source column over the sum of its partition.
            For Each f In DataFields.Where(Function(x) TypeOf x.DataBinding Is PercentOfTotalBinding)
                Dim pb = DirectCast(f.DataBinding, PercentOfTotalBinding)
                Dim src = TryCast(pb.Source, DataSourceColumnBinding)
                For Each kv In Cells
                    Dim ri = CInt(kv.Key \ 1000000L), ci = CInt(kv.Key Mod 1000000L)
                    Dim part As PivotCell = Nothing
                    Select Case pb.PartitioningCriteria
                        Case CalculationPartitioningCriteria.ColumnValue : Cells.TryGetValue(CellKey(gr, ci), part)
                        Case CalculationPartitioningCriteria.RowValue : Cells.TryGetValue(CellKey(ri, gc), part)
                        Case Else : Cells.TryGetValue(CellKey(gr, gc), part)
                    End Select
                    Dim num = SumColumn(kv.Value.Rows, src), den = If(part Is Nothing, 0D, SumColumn(part.Rows, src))
                    kv.Value.Values(f) = If(den = 0D, Nothing, CObj(num / den))
                Next
            Next
        End Sub

        ' A summary expression: Sum(x) or CountDistinct(x) of a field, a column or a row expression, inside a formula.
        Private Shared ReadOnly SummaryCall As New Text.RegularExpressions.Regex("\b(Sum|CountDistinct)\(((?>[^()]+|\((?<n>)|\)(?<-n>))*(?(n)(?!)))\)", Text.RegularExpressions.RegexOptions.IgnoreCase)

        ''' <summary>Evaluates a summary expression over a cell's rows: each aggregate over the rows, then the formula around them.</summary>
        Private Shared Function EvalSummaryExpression(expr As String, rows As List(Of DataRowView), fields As IEnumerable(Of PivotGridField)) As Object
            Dim formula = SummaryCall.Replace(expr, Function(m) SummaryOf(m, rows, fields))
            Try
                Dim v = New DataTable().Compute(AsDataColumnExpression(formula), "")
                Return If(v Is DBNull.Value, Nothing, CObj(Convert.ToDecimal(v)))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>One aggregate of a summary expression over the rows, as a number literal ([name] of a field reads its column).</summary>
        Private Shared Function SummaryOf(m As Text.RegularExpressions.Match, rows As List(Of DataRowView), fields As IEnumerable(Of PivotGridField)) As String
            Dim inner = Text.RegularExpressions.Regex.Replace(m.Groups(2).Value, "\[([^\]]+)\]",
                Function(n)
                    Dim f = fields.FirstOrDefault(Function(x) x.Name = n.Groups(1).Value)
                    Return If(f Is Nothing OrElse f.ExpressionText <> "", n.Value, "[" & f.DataColumnName & "]")
                End Function)
            Dim vals = rows.Select(Function(r) EvalExpression(r, inner, GetType(Object))).Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value).ToList()
            Dim total = If(m.Groups(1).Value.ToLowerInvariant() = "sum", vals.Sum(Function(v) Convert.ToDouble(v)), vals.Distinct().Count())
            ' in exponent form the expression engine reads a Double, so a division by a zero sum gives no error
            Dim lit = total.ToString("R", Globalization.CultureInfo.InvariantCulture)
            Return If(lit.Contains("E"), lit, lit & "E0")
        End Function

        Private Shared Function SumColumn(rows As List(Of DataRowView), src As DataSourceColumnBinding) As Decimal
            If src Is Nothing OrElse rows.Count = 0 OrElse Not rows(0).DataView.Table.Columns.Contains(src.ColumnName) Then Return 0D
            Dim t As Decimal = 0D
            For Each r In rows
                Dim v = r(src.ColumnName)
                If v IsNot DBNull.Value AndAlso IsNumeric(v) Then t += Convert.ToDecimal(v)
            Next
            Return t
        End Function

        Private Shared Function Summarize(f As PivotGridField, rows As List(Of DataRowView), ri As Integer, ci As Integer, custom As CustomSummaryHandler) As Object
            If f.SummaryType = PivotSummaryType.Custom Then
                If custom Is Nothing Then Return Nothing
                Return custom(f, rows, ri, ci)
            End If
            Dim vals = rows.Select(Function(r) FieldValue(r, f)).Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value).ToList()
            Select Case f.SummaryType
                Case PivotSummaryType.Count
                    Return vals.Count
                Case PivotSummaryType.Min
                    If vals.Count = 0 Then Return Nothing
                    Return vals.Min()
                Case PivotSummaryType.Max
                    If vals.Count = 0 Then Return Nothing
                    Return vals.Max()
            End Select
            Dim nums = vals.Where(Function(v) IsNumeric(v)).Select(Function(v) Convert.ToDecimal(v)).ToList()
            If nums.Count = 0 Then Return Nothing
            If f.SummaryType = PivotSummaryType.Average Then Return nums.Average()
            Return nums.Sum()
        End Function
    End Class

End Namespace
