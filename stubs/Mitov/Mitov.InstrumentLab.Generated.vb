' Stand-in for the commercial component suite's Mitov.InstrumentLab types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace Mitov.InstrumentLab

    Partial Public Class DecimalPointOffset
        Public Property Bottom As Mitov.BasicLab.ElementSize
        Public Property Right As Mitov.BasicLab.ElementSize
    End Class

    Partial Public Class DecimalPointSegment
        Public Property Offset As Mitov.InstrumentLab.DecimalPointOffset
        Public Property Size As Mitov.BasicLab.ElementSize
        Public Property Visible As Boolean
    End Class

    Partial Public Class InactiveColor
    End Class

    Partial Public Class Rotation
        Public Property Angle As Single
        Public Property Width As Single
    End Class

    Partial Public Class ScalePrecision
        Public Property FixedPrecision As Boolean
        Public Property NumberDigits As UInteger
    End Class

    Partial Public Class Segment
        Public Property CenterColor As System.Drawing.Color
        Public Property Color As System.Drawing.Color
        Public Property Gap As Mitov.BasicLab.ElementSize
        Public Property InactiveColor As Mitov.InstrumentLab.InactiveColor
        Public Property Width As Mitov.BasicLab.ElementSize
    End Class

    Partial Public Class SegmentGauge
        Inherits System.Windows.Forms.Control
        Public Property Color As System.Drawing.Color
        Public Property DecimalPoint As Mitov.InstrumentLab.DecimalPointSegment
        Public Property Digits As Mitov.InstrumentLab.SegmentGaugeDigits
        Public Property Indents As Mitov.InstrumentLab.SegmentIndents
        ''' <summary>
        ''' No handler is ever set on this pin in this stub, so each value sent to the gauge is
        ''' dropped and the control shows only its background, unlike InstrumentLab's segment gauge,
        ''' which displays the value it receives.
        ''' </summary>
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property InternalData As Vcl.VclBinaryData
        Public Property Max As Double
        Public Property Min As Double
        Public Property Precision As Mitov.InstrumentLab.ScalePrecision
        Public Property Rotation As Mitov.InstrumentLab.Rotation
        Public Property Segments As Mitov.InstrumentLab.Segment
        Public Property Sign As Mitov.InstrumentLab.SignSegment
    End Class

    Partial Public Class SegmentGaugeDigits
        Public Property Base As UInteger
        Public Property NumberDigits As UInteger
    End Class

    Partial Public Class SegmentIndents
        Public Property Bottom As Mitov.BasicLab.ElementSize
        Public Property Left As Mitov.BasicLab.ElementSize
        Public Property Right As Mitov.BasicLab.ElementSize
        Public Property Top As Mitov.BasicLab.ElementSize
    End Class

    Partial Public Class SignSegment
        Public Property Length As Mitov.BasicLab.ElementSize
        Public Property Offsets As Mitov.InstrumentLab.SignSegmentOffsets
        Public Property Size As Mitov.BasicLab.ElementSize
        Public Property Visible As Boolean
        Public Property Width As Mitov.BasicLab.ElementSize
    End Class

    Partial Public Class SignSegmentOffsets
        Public Property Separation As Mitov.BasicLab.ElementSize
        Public Property X As Mitov.BasicLab.ElementOffsetSize
        Public Property Y As Mitov.BasicLab.ElementOffsetSize
    End Class

End Namespace
