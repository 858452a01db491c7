' Stand-in for the commercial suite's Vcl font and brush settings: the designer makes them with
' these arguments, and nothing reads them back.

Namespace Vcl

    Partial Public Class VclFont
        Public Sub New(color As Color, name As String, charSet As Integer, pitch As Integer, antiAliased As Boolean, size As Integer, style As Integer)
        End Sub
    End Class

    Partial Public Class VclBrush
        Public Sub New(color As Color, style As Integer)
        End Sub
    End Class

End Namespace
