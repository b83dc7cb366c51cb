' Plain stand-in for DevExpress (DevExpress.Drawing.Printing): paper kinds, not the vendor's product.
Namespace DevExpress.Drawing.Printing

    Public Enum DXPaperKind
        Custom = 0
        Letter = 1
        LetterSmall = 2
        Tabloid = 3
        Ledger = 4
        Legal = 5
        Statement = 6
        Executive = 7
        A3 = 8
        A4 = 9
        A4Small = 10
        A5 = 11
    End Enum

End Namespace
