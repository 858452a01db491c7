' Stand-in for the commercial component suite's Mitov.AudioLab types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace Mitov.AudioLab

    Partial Public Class AudioCaptureDevice
    End Class

    Partial Public Class AudioFormat
        Inherits Mitov.AudioLab.AudioFormatBasic
        Public Property BufferSize As UInteger
    End Class

    Partial Public Class AudioFormatBasic
        Public Property Bits As UInteger
        Public Property Channels As UInteger
        Public Property SampleRate As UInteger
    End Class

    Partial Public Class AudioIn
        Public Property AudioFormat As Mitov.AudioLab.AudioFormat
        Public Property Device As Mitov.AudioLab.AudioCaptureDevice
        Public Property OutputPin As OpenWire.Proxy.SourcePin
        Public Property PumpPriority As UInteger
    End Class

    Partial Public Class AudioToReal
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property OutputPins As OpenWire.Proxy.PinList
    End Class

End Namespace
