' Stand-in for the commercial component suite's Mitov.BasicLab types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace Mitov.BasicLab

    Partial Public Class BasicOptionalLabel
        Public Property Font As Vcl.VclFont
    End Class

    Partial Public Class Element2DSize
        Public Property Height As Mitov.BasicLab.ElementSize
        Public Property Width As Mitov.BasicLab.ElementSize
    End Class

    Partial Public Class ElementOffsetSize
        Public Property Value As Single
    End Class

    Partial Public Class ElementOffsets
        Public Property X As Mitov.BasicLab.ElementOffsetSize
        Public Property Y As Mitov.BasicLab.ElementOffsetSize
    End Class

    Partial Public Class ElementSize
        Public Property Value As Single
    End Class

    Partial Public Class NamedCollectionItem
        Public Property Name As String
    End Class

    Partial Public Class OptionalLabel
        Inherits Mitov.BasicLab.BasicOptionalLabel
    End Class

    Partial Public Class Threading
        Public Property Queue As Mitov.BasicLab.ThreadingQueue
    End Class

    Partial Public Class ThreadingQueue
        Public Property Size As UInteger
    End Class

    Public Enum ExtendedWindowType
        Bartlett
        Blackman
        CosineSum
        FlatTop
        Hamming
        Hanning
        Kaiser
        NoWindow
        Rectangular
    End Enum

End Namespace
