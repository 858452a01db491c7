' Stand-in for the commercial suite's AudioLab: the sound card is replaced by a 16-bit PCM WAV file,
' sent in buffers of AudioFormat.BufferSize frames at the pace of AudioFormat.SampleRate, looping at
' its end. TURBOMONITOR_WAV names the file at start; the device dialog picks another.
Imports NAudio.Wave

Namespace Mitov.AudioLab

    ' One buffer of audio: the samples of each channel, and the rate they are taken at.
    Public Class AudioBuffer
        Public ReadOnly Channels As Double()()
        Public ReadOnly SampleRate As Double

        Public Sub New(channels As Double()(), sampleRate As Double)
            Me.Channels = channels
            Me.SampleRate = sampleRate
        End Sub
    End Class

    Partial Public Class AudioCaptureDevice
        ' The WAV file that stands in for the capture device.
        Public Property FileName As String = Environment.GetEnvironmentVariable("TURBOMONITOR_WAV")

        ' The device dialog: the WAV file picked becomes the device; Cancel keeps the one in use.
        Public Sub ShowDeviceSelctDialog()
            Using dialog As New OpenFileDialog With {.Filter = "WAV files (*.wav)|*.wav", .Title = "Capture device"}
                If dialog.ShowDialog() = DialogResult.OK Then FileName = dialog.FileName
            End Using
        End Sub
    End Class

    Partial Public Class AudioIn
        Inherits Mitov.BasicLab.BasicComponent

        Private WithEvents Pump As New Timer()
        Private Reader As WaveFileReader
        Private ReadOnly Clock As New Stopwatch()
        Private FramesSent As Long

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
        End Sub

        Public Sub Start()
            If Pump.Enabled Then Return
            If String.IsNullOrEmpty(Device.FileName) Then
                MessageBox.Show("No capture device: choose a WAV file with Devices, or name one in TURBOMONITOR_WAV.")
                Return
            End If
            Reader = New WaveFileReader(Device.FileName)
            FramesSent = 0
            Clock.Restart()
            Pump.Interval = Math.Max(1, CInt(500 * AudioFormat.BufferSize / AudioFormat.SampleRate))
            Pump.Start()
        End Sub

        Public Sub [Stop]()
            Pump.Stop()
            Reader?.Dispose()
            Reader = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            [Stop]()
            MyBase.Dispose(disposing)
        End Sub

        ' Sends the buffers that the time since Start is due, a few at most per tick.
        Private Sub Pump_Tick(sender As Object, e As EventArgs) Handles Pump.Tick
            Dim frames = CInt(AudioFormat.BufferSize)
            Dim due = CLng(Clock.Elapsed.TotalSeconds * AudioFormat.SampleRate)
            Dim sends = 0
            While FramesSent + frames <= due AndAlso sends < 4 AndAlso Reader IsNot Nothing
                OutputPin.Send(ReadBuffer(frames))
                FramesSent += frames
                sends += 1
            End While
        End Sub

        Private Function ReadBuffer(frames As Integer) As AudioBuffer
            Dim count = Reader.WaveFormat.Channels
            Dim bytes(frames * count * 2 - 1) As Byte
            Dim filled = 0
            While filled < bytes.Length
                Dim read = Reader.Read(bytes, filled, bytes.Length - filled)
                If read = 0 Then Reader.Position = 0
                filled += read
            End While
            Dim channels(count - 1)() As Double
            For c = 0 To count - 1
                ReDim channels(c)(frames - 1)
                For i = 0 To frames - 1
                    channels(c)(i) = BitConverter.ToInt16(bytes, (i * count + c) * 2)
                Next
            Next
            Return New AudioBuffer(channels, AudioFormat.SampleRate)
        End Function
    End Class

    Partial Public Class AudioToReal
        Inherits Mitov.BasicLab.BasicComponent

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf Split
        End Sub

        ' Pin i of OutputPins sends channel i.
        Private Sub Split(data As Object)
            Dim buffer = DirectCast(data, AudioBuffer)
            For Each index In OutputPins.Pins.Keys
                If index < buffer.Channels.Length Then OutputPins.Source(index).Send(New Mitov.SignalLab.RealBuffer(buffer.Channels(index), buffer.SampleRate))
            Next
        End Sub
    End Class

End Namespace
