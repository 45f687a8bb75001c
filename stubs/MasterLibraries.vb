' Stand-ins for the larger system's product-master (clsSYOHN) and tax-master (clsTAXMF)
' libraries, which can't be had here. They hold only the types that MeisaiMemo names; each
' Structure keeps one private field because Visual Basic needs one to compile it.

Namespace clsSYOHN

    Public Class mclsSYOHN

        Public Structure Data
            Private Placeholder As Integer
        End Structure

    End Class

End Namespace

Namespace clsTAXMF

    Public Structure TaxInfo
        Private Placeholder As Integer
    End Structure

End Namespace
