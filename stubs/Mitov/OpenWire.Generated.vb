' Stand-in for the commercial component suite's OpenWire types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace OpenWire

    Partial Public Class Persistent
        Public Property ConnectionData As OpenWire.PinConnections
    End Class

    Partial Public Class PinConnections
    End Class

End Namespace
