' Stand-in for the commercial component suite's Vcl types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace Vcl

    Partial Public Class VclBinaryData
    End Class

    Partial Public Class VclBrush
    End Class

    Partial Public Class VclFont
    End Class

    Partial Public Class VclPen
        Public Property Color As System.Drawing.Color
        Public Property InternalData As Vcl.VclBinaryData
    End Class

End Namespace
