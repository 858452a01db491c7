Imports System.Reflection
Imports NAudio.Wave

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the program's form as the user sees it, pumps its messages, and writes the WAV files that
' stand in for the sound card.
Friend Module Harness

    Function OpenForm(Optional wav As String = Nothing) As TurboMonitor.Form2
        Environment.SetEnvironmentVariable("TURBOMONITOR_WAV", wav)
        Dim form As New TurboMonitor.Form2()
        ' Form2 leaves its components to the end of the process; a test's form ends sooner.
        AddHandler form.Disposed, Sub() form.AudioIn1.Stop()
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

    ' A stereo WAV of a sine of the given amplitude on each channel, after the given silence.
    Function WriteWav(rate As Integer, left As Double, right As Double, amplitude As Double, Optional silence As Integer = 0) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), $"tones-{rate}-{left}-{right}-{silence}.wav")
        Using writer As New WaveFileWriter(path, New WaveFormat(rate, 16, 2))
            For i = 0 To rate * 5 - 1
                Dim level = If(i < silence, 0, amplitude / 32768)
                writer.WriteSample(CSng(level * Math.Sin(2 * Math.PI * left * i / rate)))
                writer.WriteSample(CSng(level * Math.Sin(2 * Math.PI * right * i / rate)))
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

' Answers the modal dialogs that the form opens while it lives, as a user would: a file dialog gets
' the file name (Nothing cancels it), a message box is closed. Answered keeps each file dialog's title
' and each message's text.
Friend Class DialogAnswerer
    Implements IDisposable

    Public FileName As String
    Public ReadOnly Answered As New List(Of String)
    Private WithEvents Clock As New Timer With {.Interval = 100, .Enabled = True}

    Public Sub New(fileName As String)
        Me.FileName = fileName
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(form) Not TypeOf form Is TurboMonitor.Form2).ToArray()
            Dim buttons = dialog.Controls.OfType(Of Button)()
            Select Case dialog.GetType().Name
                Case "DialogForm"
                    Answered.Add(dialog.Text)
                    If FileName IsNot Nothing Then dialog.Controls.OfType(Of ComboBox)().ElementAt(1).Text = FileName
                    buttons.First(Function(button) If(FileName Is Nothing, {"Cancel"}, {"Save", "Open"}).Contains(button.Text)).PerformClick()
                Case "MessageBoxForm"
                    Answered.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)))
                    buttons.First().PerformClick()
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
