' Devices: the sample rate from ComboBox1 and the WAV file that the device dialog picks.
Public Class DevicesTests

    <Fact>
    Sub DevicesSetsTheRateAndTheFileThatStartReads()
        ' The answerer gives every file dialog a 48 kHz WAV with 2000 Hz on the left channel and
        ' 6000 Hz on the right. Button2 opens the device dialog and Button3 starts reading.
        Using form = OpenForm(), dialogs As New DialogAnswerer(WriteWav(48000, 2000, 6000, 10000))
            form.ComboBox1.Text = "48000"
            form.Button2.PerformClick()
            form.Button3.PerformClick()
            Pump(1.5)
            Assert.Equal(48000UI, form.AudioIn1.AudioFormat.SampleRate)
            ' At 48000 Hz the scopes span 0 to 24000 Hz. The compressor scope shows the left tone
            ' and the turbine scope shows the right.
            Assert.InRange(PeakHz(form.Compressor, 24000), 1994, 2006)
            Assert.InRange(PeakHz(form.Turbine, 24000), 5994, 6006)

            dialogs.FileName = WriteWav(48000, 4000, 1000, 10000)
            form.Button2.PerformClick()
            form.Button3.PerformClick()
            Pump(1.5)
            Assert.InRange(PeakHz(form.Compressor, 24000), 3994, 4006)

            dialogs.FileName = WriteWav(48000, 1000, 1000, 10000)
            form.Button2.PerformClick()
            ' Cancelling this dialog keeps the 1000 Hz file picked just before it, so the four
            ' answers are three picks and this cancel.
            dialogs.FileName = Nothing
            form.Button2.PerformClick()
            form.Button3.PerformClick()
            Pump(1.5)
            Assert.InRange(PeakHz(form.Compressor, 24000), 994, 1006)
            Assert.Equal(4, dialogs.Answered.Count)
        End Using
    End Sub

    <Fact>
    Sub ARateWithAFractionThrowsBeforeTheDialog()
        Using form = OpenForm(), dialogs As New DialogAnswerer(WriteWav(48000, 2000, 6000, 10000))
            form.ComboBox1.Text = "44.1"
            ' "44.1" is not a whole number, so reading the rate throws before any dialog opens,
            ' and the format keeps its 44100 Hz.
            Assert.Throws(Of FormatException)(Sub() form.Button2.PerformClick())
            Pump(0.5)
            Assert.Equal(44100UI, form.AudioIn1.AudioFormat.SampleRate)
            Assert.Empty(dialogs.Answered)
        End Using
    End Sub

End Class
