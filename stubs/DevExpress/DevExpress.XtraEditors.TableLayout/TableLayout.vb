' Plain stand-in for DevExpress (DevExpress.XtraEditors.TableLayout): row and column sizes of tile layouts, not the vendor's product.
Namespace DevExpress.XtraEditors.TableLayout

    Public Enum TableDefinitionLengthType
        [Default] = 0
        Pixel = 1
        Star = 2
        AutoSize = 3
    End Enum

    Public Class TableDefinitionLength
        Public Property Value As Double = 1
        Public Property Type As TableDefinitionLengthType
    End Class

    Public Class TableRowDefinition
        Public ReadOnly Property Length As New TableDefinitionLength()
        Public Property AutoHeight As Boolean
    End Class

End Namespace
