' Stand-in for the commercial suite's SignalLab components, doing their processing on the buffers
' their pins carry: band-pass filter, Fourier transform, power spectrum, scaling, averaging, and the
' generic component whose ProcessData the form handles.
Imports NAudio.Dsp

Namespace Mitov.SignalLab

    ' A block of real values (samples or spectrum levels) and the sample rate they come from.
    Public Class RealBuffer
        Public ReadOnly Data As Double()
        Public ReadOnly SampleRate As Double

        Public Sub New(data As Double(), sampleRate As Double)
            Me.Data = data
            Me.SampleRate = sampleRate
        End Sub

        Public Function ToArray() As Double()
            Return Data
        End Function

        Public Function GetSize() As Integer
            Return Data.Length
        End Function
    End Class

    ' A complex spectrum of a block of samples, divided by the block's length.
    Public Class ComplexBuffer
        Public ReadOnly Spectrum As Complex()
        Public ReadOnly SampleRate As Double

        Public Sub New(spectrum As Complex(), sampleRate As Double)
            Me.Spectrum = spectrum
            Me.SampleRate = sampleRate
        End Sub

        ' Amplitude of bin k: a sine of amplitude A on a bin reads A.
        Public Function Amplitude(k As Integer) As Double
            Return 2 * Math.Sqrt(CDbl(Spectrum(k).X) * Spectrum(k).X + CDbl(Spectrum(k).Y) * Spectrum(k).Y)
        End Function
    End Class

    Public Class ProcessRealNotifyArgs
        Inherits EventArgs

        Public ReadOnly Property InBuffer As RealBuffer

        Public Sub New(inBuffer As RealBuffer)
            Me.InBuffer = inBuffer
        End Sub
    End Class

    Partial Public Class BandPass
        Inherits Mitov.BasicLab.BasicComponent

        ' Four sections a side: eighth-order Butterworth edges, flat inside the band and steep outside.
        Private Const Sections As Integer = 4
        Private Filters As New List(Of BiQuadFilter)
        Private Design As String

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf Filter
        End Sub

        Private Sub Filter(data As Object)
            Dim buffer = DirectCast(data, RealBuffer)
            Dim wanted = String.Join(";", FreqLow, FreqHigh, buffer.SampleRate)
            If wanted <> Design Then
                Design = wanted
                Filters.Clear()
                For k = 1 To Sections
                    Dim q = CSng(1 / (2 * Math.Cos((2 * k - 1) * Math.PI / (4 * Sections))))
                    If FreqLow > 0 Then Filters.Add(BiQuadFilter.HighPassFilter(CSng(buffer.SampleRate), CSng(FreqLow), q))
                    If FreqHigh < buffer.SampleRate / 2 Then Filters.Add(BiQuadFilter.LowPassFilter(CSng(buffer.SampleRate), CSng(FreqHigh), q))
                Next
            End If
            Dim output(buffer.Data.Length - 1) As Double
            For i = 0 To output.Length - 1
                Dim sample = CSng(buffer.Data(i))
                For Each section In Filters
                    sample = section.Transform(sample)
                Next
                output(i) = sample
            Next
            OutputPin.Send(New RealBuffer(output, buffer.SampleRate))
        End Sub
    End Class

    Partial Public Class Fourier
        Inherits Mitov.BasicLab.BasicComponent

        Private ReadOnly Pending As New List(Of Double)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf Gather
        End Sub

        ' Transforms each block of 2^Order samples as it fills.
        Private Sub Gather(data As Object)
            Dim buffer = DirectCast(data, RealBuffer)
            Pending.AddRange(buffer.Data)
            While Pending.Count >= 1 << Order
                Dim n = 1 << Order
                Dim block(n - 1) As Complex
                For i = 0 To n - 1
                    block(i).X = CSng(Pending(i) * Window(i, n))
                Next
                Pending.RemoveRange(0, n)
                FastFourierTransform.FFT(True, Order, block)
                Dim spectrum = New ComplexBuffer(block, buffer.SampleRate)
                OutputPin.Send(spectrum)
                Dim levels(n \ 2 - 1) As Double
                For k = 0 To levels.Length - 1
                    levels(k) = spectrum.Amplitude(k)
                Next
                SpectrumOutputPin.Send(New RealBuffer(levels, buffer.SampleRate))
            End While
        End Sub

        Private Function Window(i As Integer, n As Integer) As Double
            Dim x = 2 * Math.PI * i / (n - 1)
            Select Case WindowType
                Case Mitov.BasicLab.ExtendedWindowType.Hanning
                    Return 0.5 - 0.5 * Math.Cos(x)
                Case Mitov.BasicLab.ExtendedWindowType.Hamming
                    Return 0.54 - 0.46 * Math.Cos(x)
                Case Mitov.BasicLab.ExtendedWindowType.Blackman
                    Return 0.42 - 0.5 * Math.Cos(x) + 0.08 * Math.Cos(2 * x)
                Case Mitov.BasicLab.ExtendedWindowType.Bartlett
                    Return 1 - Math.Abs(2.0 * i / (n - 1) - 1)
                Case Mitov.BasicLab.ExtendedWindowType.FlatTop
                    Return 0.21557895 - 0.41663158 * Math.Cos(x) + 0.277263158 * Math.Cos(2 * x) - 0.083578947 * Math.Cos(3 * x) + 0.006947368 * Math.Cos(4 * x)
                Case Mitov.BasicLab.ExtendedWindowType.CosineSum
                    ' The sum of NumberTerms cosines that equals sin^(2(NumberTerms - 1)).
                    Return Math.Sin(x / 2) ^ (2 * (CInt(NumberTerms) - 1))
                Case Mitov.BasicLab.ExtendedWindowType.Kaiser
                    Dim r = 2.0 * i / (n - 1) - 1
                    Return BesselI0(Math.PI * Alpha * Math.Sqrt(1 - r * r)) / BesselI0(Math.PI * Alpha)
                Case Else
                    Return 1
            End Select
        End Function

        Private Shared Function BesselI0(x As Double) As Double
            Dim sum = 1.0, term = 1.0
            For k = 1 To 50
                term *= (x / (2 * k)) ^ 2
                sum += term
            Next
            Return sum
        End Function
    End Class

    Partial Public Class PowerSpectrum
        Inherits Mitov.BasicLab.BasicComponent

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf Measure
        End Sub

        Private Sub Measure(data As Object)
            Dim spectrum = DirectCast(data, ComplexBuffer)
            Dim levels(If(ProcessHalf, spectrum.Spectrum.Length \ 2, spectrum.Spectrum.Length) - 1) As Double
            For k = 0 To levels.Length - 1
                levels(k) = spectrum.Amplitude(k)
                If Not Magnitude Then levels(k) *= levels(k)
            Next
            OutputPin.Send(New RealBuffer(levels, spectrum.SampleRate))
        End Sub
    End Class

    Partial Public Class ApplyRealConst
        Inherits Mitov.BasicLab.BasicComponent

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf Scale
        End Sub

        Private Sub Scale(data As Object)
            Dim buffer = DirectCast(data, RealBuffer)
            OutputPin.Send(New RealBuffer(buffer.Data.Select(Function(v) v * Value).ToArray(), buffer.SampleRate))
        End Sub
    End Class

    Partial Public Class GenericReal
        Inherits Mitov.BasicLab.BasicComponent

        Public Event ProcessData(Sender As Object, Args As ProcessRealNotifyArgs)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            ' The handler gets only the input buffer, and nothing here sends on OutputPin, unlike
            ' SignalLab's generic component, whose ProcessData handler can fill an output buffer
            ' that the component then sends on.
            InputPin.Handler = Sub(data) RaiseEvent ProcessData(Me, New ProcessRealNotifyArgs(DirectCast(data, RealBuffer)))
        End Sub
    End Class

    Partial Public Class GenericRealValue
        Inherits Mitov.BasicLab.BasicComponent

        Private Current As Double

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
        End Sub

        ' Setting the value sends it.
        Public Property Value As Double
            Get
                Return Current
            End Get
            Set(value As Double)
                Current = value
                OutputPin.Send(value)
            End Set
        End Property
    End Class

    Partial Public Class AverageValue
        Inherits Mitov.BasicLab.BasicComponent

        Private ReadOnly Recent As New Queue(Of Double)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf Average
        End Sub

        ' Sends the mean of the last Count values received.
        Private Sub Average(data As Object)
            Recent.Enqueue(CDbl(data))
            While Recent.Count > Math.Max(1UI, Count)
                Recent.Dequeue()
            End While
            OutputPin.Send(Recent.Average())
        End Sub
    End Class

End Namespace
