' Stand-in for the commercial suite's OpenWire pins: a source pin sends each value it is given to the
' sink pins it is joined to, and the joins are read from each source pin's ConnectionData, the names
' of the pins it feeds, once the form that holds the components is built.
Imports System.Reflection

Namespace OpenWire

    <TypeConverter(GetType(PinConnections.Converter))>
    Partial Public Class PinConnections
        ' The connected pins, for example "AudioToReal1.InputPin,AudioToReal2.InputPin" or
        ' "Compressor.InputPins(0)"; a pin list that is a source names its own pin first, as "1:".
        Public ReadOnly Property Text As String

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Class Converter
            Inherits TypeConverter

            Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
                Return sourceType Is GetType(String)
            End Function

            Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
                Return New PinConnections(CStr(value))
            End Function
        End Class

        Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

        ' Joins the source pins of every component the form holds to the pins they name.
        Public Shared Sub Connect(form As Object)
            For Each field In form.GetType().GetFields(Members)
                Dim component = TryCast(field.GetValue(form), Component)
                If component Is Nothing Then Continue For
                For Each prop In component.GetType().GetProperties()
                    If prop.GetIndexParameters().Length > 0 Then Continue For
                    Dim pin = TryCast(prop.GetValue(component), Persistent)
                    If pin Is Nothing OrElse pin.ConnectionData Is Nothing OrElse TypeOf pin Is Proxy.SinkPin Then Continue For
                    For Each entry In pin.ConnectionData.Text.Split(","c)
                        Dim source = TryCast(pin, Proxy.SourcePin)
                        Dim colon = entry.IndexOf(":"c)
                        If colon >= 0 Then
                            source = DirectCast(pin, Proxy.PinList).Source(CInt(entry.Substring(0, colon)))
                            entry = entry.Substring(colon + 1)
                        End If
                        source.Connect(FindSink(form, entry.Trim()))
                    Next
                Next
            Next
        End Sub

        ' "Name.Pin" or "Name.Pins(i)": the named component's sink pin.
        Private Shared Function FindSink(form As Object, name As String) As Proxy.SinkPin
            Dim parts = name.Split("."c, "("c, ")"c)
            ' The form's WithEvents fields are properties.
            Dim owner = form.GetType().GetProperty(parts(0), Members).GetValue(form)
            Dim pin = owner.GetType().GetProperty(parts(1)).GetValue(owner)
            If parts.Length > 2 Then Return DirectCast(pin, Proxy.PinList).Sink(CInt(parts(2)))
            Return DirectCast(pin, Proxy.SinkPin)
        End Function
    End Class

End Namespace

Namespace OpenWire.Proxy

    Partial Public Class SourcePin
        Private ReadOnly Sinks As New List(Of SinkPin)

        Friend Sub Connect(sink As SinkPin)
            Sinks.Add(sink)
        End Sub

        Friend Sub Send(data As Object)
            For Each sink In Sinks
                sink.Receive(data)
            Next
        End Sub
    End Class

    Partial Public Class SinkPin
        ' What the pin's component does with each value it receives.
        Friend Property Handler As Action(Of Object)

        Friend Sub Receive(data As Object)
            Handler?.Invoke(data)
        End Sub
    End Class

    Partial Public Class PinList
        Friend ReadOnly Pins As New SortedDictionary(Of Integer, Persistent)
        ' What the list's component does with a value received on pin i.
        Friend Property Handler As Action(Of Integer, Object)

        Friend Function Source(index As Integer) As SourcePin
            If Not Pins.ContainsKey(index) Then Pins(index) = New SourcePin()
            Return DirectCast(Pins(index), SourcePin)
        End Function

        Friend Function Sink(index As Integer) As SinkPin
            If Not Pins.ContainsKey(index) Then Pins(index) = New SinkPin() With {.Handler = Sub(data) Handler?.Invoke(index, data)}
            Return DirectCast(Pins(index), SinkPin)
        End Function
    End Class

End Namespace
