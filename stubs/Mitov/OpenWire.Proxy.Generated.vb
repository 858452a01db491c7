' Stand-in for the commercial component suite's OpenWire.Proxy types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace OpenWire.Proxy

    Partial Public Class PinList
        Inherits OpenWire.Persistent
    End Class

    Partial Public Class SinkPin
        Inherits OpenWire.Persistent
    End Class

    Partial Public Class SourcePin
        Inherits OpenWire.Persistent
    End Class

    Partial Public Class StatePin
        Inherits OpenWire.Persistent
    End Class

End Namespace
