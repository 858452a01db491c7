' Button2 stops audio capture, sets its sample rate from ComboBox1's text, then opens the device
' selection dialog.
Imports System.Media
Imports Mitov.BasicLab
Imports Mitov.AudioLab
Imports Mitov.InstrumentLab
Imports Mitov.PlotLab
Imports Mitov.SignalLab
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        AudioIn1.Stop()

        ' Convert.ToUInt32 throws on empty, non-numeric or negative text.
        AudioIn1.AudioFormat.SampleRate = Convert.ToUInt32(ComboBox1.Text)
        AudioIn1.Device.ShowDeviceSelctDialog()
    End Sub

End Class
