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

    ''' <summary>Mask settings kept as set; the text box takes any text and the value is read back as typed.</summary>
    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As System.Globalization.CultureInfo
    End Class

End Namespace
