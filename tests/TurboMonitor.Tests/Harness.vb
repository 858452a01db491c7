Imports NAudio.Wave

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the program's form as the user sees it, pumps its messages, and writes the WAV files that
' stand in for the sound card.
Friend Module Harness

    Function OpenForm(Optional wav As String = Nothing) As TurboMonitor.Form2
        Environment.SetEnvironmentVariable("TURBOMONITOR_WAV", wav)
        Dim form As New TurboMonitor.Form2()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub Pump(seconds As Double)
        Dim clock = Stopwatch.StartNew()
        While clock.Elapsed.TotalSeconds < seconds
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ' A stereo WAV of a sine of the given amplitude on each channel.
    Function WriteWav(rate As Integer, left As Double, right As Double, amplitude As Double) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), $"tones-{rate}-{left}-{right}.wav")
        Using writer As New WaveFileWriter(path, New WaveFormat(rate, 16, 2))
            For i = 0 To rate * 5 - 1
                writer.WriteSample(CSng(amplitude / 32768 * Math.Sin(2 * Math.PI * left * i / rate)))
                writer.WriteSample(CSng(amplitude / 32768 * Math.Sin(2 * Math.PI * right * i / rate)))
            Next
        End Using
        Return path
    End Function

    ' The frequency of a scope channel's largest point, with the point index mapped to 0 … Nyquist.
    Function PeakHz(scope As Mitov.PlotLab.Scope, nyquist As Double) As Double
        Dim data = scope.Channels(0).Data
        Dim n = data.GetDrawSize()
        Dim top = Enumerable.Range(0, n).OrderByDescending(Function(i) data.GetDrawYData(i)).First()
        Return top * nyquist / n
    End Function

End Module
