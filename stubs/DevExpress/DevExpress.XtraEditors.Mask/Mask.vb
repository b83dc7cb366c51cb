' Plain stand-in for DevExpress (DevExpress.XtraEditors.Mask): edit mask settings, not the vendor's product.
Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
        TimeSpan = 8
        DateOnly = 9
        TimeOnly = 10
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    ''' <summary>Mask settings kept as set; the text box takes any text and the value is read back as typed (a percent mask's as its fraction).</summary>
    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As System.Globalization.CultureInfo

        ''' <summary>
        ''' The value of a text typed under the mask: a numeric mask with a lowercase "p" (p1, p2) takes the number typed as
        ''' a percent and stores its fraction (80 or "80,00 %" is 0.8, shown "80,00 %"); Nothing under any other mask.
        ''' </summary>
        Friend Function ParsePercent(text As String) As Object
            If MaskType <> MaskType.Numeric OrElse Not EditMask.StartsWith("p", StringComparison.Ordinal) Then Return Nothing
            Dim c = If(Culture, System.Globalization.CultureInfo.CurrentCulture)
            Dim t = text.Replace(c.NumberFormat.PercentSymbol, "").Trim()
            If t = "" Then Return Nothing
            Return Decimal.Parse(t, System.Globalization.NumberStyles.Number, c) / 100D
        End Function
    End Class

End Namespace
