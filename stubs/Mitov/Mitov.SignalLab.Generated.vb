' Stand-in for the commercial component suite's Mitov.SignalLab types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace Mitov.SignalLab

    Partial Public Class ApplyRealConst
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property InternalData As Vcl.VclBinaryData
        Public Property OutputPin As OpenWire.Proxy.SourcePin
        ''' <summary>
        ''' Nothing in these stubs reads Threading, so each component processes data on the thread
        ''' that sends it, unlike SignalLab, whose threading options can hand processing to a worker
        ''' thread with a queue.
        ''' </summary>
        Public Property Threading As Mitov.BasicLab.Threading
        Public Property Value As Double
    End Class

    Partial Public Class AverageValue
        Public Property Count As UInteger
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property OutputPin As OpenWire.Proxy.SourcePin
    End Class

    Partial Public Class BandPass
        Public Property Alpha As Double
        Public Property FreqHigh As Double
        Public Property FreqLow As Double
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property OutputPin As OpenWire.Proxy.SourcePin
        Public Property Threading As Mitov.BasicLab.Threading
    End Class

    Partial Public Class Fourier
        Public Property Alpha As Double
        Public Property FrequencyOutputPin As OpenWire.Proxy.SourcePin
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property NumberTerms As UInteger
        Public Property Order As Integer
        Public Property OutputPin As OpenWire.Proxy.SourcePin
        Public Property SamplingWindowStep As UInteger
        Public Property SpectrumOutputPin As OpenWire.Proxy.SourcePin
        Public Property Threading As Mitov.BasicLab.Threading
        Public Property WindowType As Mitov.BasicLab.ExtendedWindowType
    End Class

    Partial Public Class GenericReal
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property InternalData As Vcl.VclBinaryData
        Public Property OutputPin As OpenWire.Proxy.SourcePin
        Public Property Threading As Mitov.BasicLab.Threading
    End Class

    Partial Public Class GenericRealValue
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property InternalData As Vcl.VclBinaryData
        Public Property OutputPin As OpenWire.Proxy.SourcePin
    End Class

    Partial Public Class PowerSpectrum
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property Magnitude As Boolean
        Public Property OutputPin As OpenWire.Proxy.SourcePin
        Public Property ProcessHalf As Boolean
        Public Property Threading As Mitov.BasicLab.Threading
    End Class

End Namespace
