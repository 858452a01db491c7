' START and PAUSE: the chain from the WAV file that stands in for the sound card to the spectra, raw
' plots, waterfalls, RMS gauges and response plots, as Form2.resx joins it.
Public Class SignalChainTests

    ' Bin centres of the 8192-point transform that FreqRes 5 gives at 44100 Hz.
    Const Bin As Double = 44100 / 8192
    ''' <summary>
    ''' A peak of 10000 in 16-bit counts, since WriteWav divides the amplitude by 32768 before
    ''' writing.
    ''' </summary>
    Const Amplitude As Double = 10000

    <Fact>
    Sub StartFeedsEveryDisplayFromTheWav()
        ' The tones sit on bin centres 186 (about 1001 Hz) and 557 (about 2999 Hz), so each peak
        ' lands on one exact point index.
        Using form = OpenForm(WriteWav(44100, 186 * Bin, 557 * Bin, Amplitude))
            ' FFT_Cal 2 doubles the spectrum levels and Raw_Cal 0.5 halves the raw plot; the level
            ' checks below expect both.
            form.FFT_Cal.Text = "2"
            form.Raw_Cal.Text = "0.5"
            form.RMS_Average.Text = "3"
            form.Button3.PerformClick()
            Pump(2.5)

            Assert.Equal(Date.Now.ToString("yyyy/MM/dd"), form.TestDate.Text.Substring(0, 10))
            ' Tolerance 0 demands exact equality. It holds because PeakHz returns
            ' index·22050/4096, and 22050/4096 equals 44100/8192.
            Assert.Equal(186 * Bin, PeakHz(form.Compressor, 22050), 0)
            Assert.Equal(557 * Bin, PeakHz(form.Turbine, 22050), 0)
            Dim compressor = form.Compressor.Channels(0).Data
            ' Half of the 8192 transform points, covering 0 up to Nyquist.
            Assert.Equal(4096, compressor.GetDrawSize())
            Assert.Equal(2 * Amplitude, compressor.GetDrawYData(186), 2 * Amplitude * 0.02)
            Assert.Equal(Amplitude * 0.5, Enumerable.Range(0, form.RawComp.Channels(0).Data.GetDrawSize()).Max(Function(i) form.RawComp.Channels(0).Data.GetDrawYData(i)), Amplitude * 0.02)
            Assert.Equal(2048, form.RawTurb.Channels(0).Data.GetDrawSize())

            ' One bin of amplitude A in m = 4096: acceleration RMS A / sqrt(m) / 100, velocity that
            ' divided by 2πf.
            Assert.Equal(Amplitude / 64 / 100, form.SegmentGauge1.Value, 0.05)
            ' Both acceleration gauges read 10000/64/100 = 1.5625, since each channel carries one
            ' tone of the same amplitude.
            Assert.Equal(Amplitude / 64 / 100, form.SegmentGauge2.Value, 0.05)
            ' Velocity divides 1.5625 by 2π·1001.3 ≈ 6291, giving about 0.000248. The turbine's
            ' 2π·2998.5 ≈ 18840 gives about 0.0000829, hence the tighter tolerance.
            Assert.Equal(Amplitude / 64 / 100 / (2 * Math.PI * 186 * Bin), form.SegmentGauge3.Value, 0.00005)
            Assert.Equal(Amplitude / 64 / 100 / (2 * Math.PI * 557 * Bin), form.SegmentGauge4.Value, 0.00002)
            Dim responses = form.Comp_Response.Channels(0).Data.GetDrawSize()
            ' After 2.5 s of the 5 s file, the compressor response plot holds between 2 and 20
            ' points, and the turbine response plot must hold the same count.
            Assert.InRange(responses, 2, 20)
            Assert.Equal(responses, form.Turb_Response.Channels(0).Data.GetDrawSize())

            ' Index 1 is the WaterFall tab; the short pump lets it paint.
            form.Raw.SelectedIndex = 1
            Pump(0.3)
            For Each waterfall In {form.Waterfall1, form.Waterfall2}
                Using picture As New Bitmap(waterfall.Width, waterfall.Height)
                    waterfall.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
                    ' The top pixel row of each waterfall must hold at least one non-black pixel.
                    Assert.Contains(Enumerable.Range(0, picture.Width), Function(x) picture.GetPixel(x, 0).ToArgb() <> Color.Black.ToArgb())
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Sub PauseStopsTheFlowUntilStart()
        Using form = OpenForm(WriteWav(44100, 1000, 3000, Amplitude))
            form.Button3.PerformClick()
            Pump(1.5)
            ' Button4 is PAUSE. The response count and one raw sample are captured here and must
            ' be unchanged after another 1.5 s.
            form.Button4.PerformClick()
            Dim responses = form.Comp_Response.Channels(0).Data.GetDrawSize()
            Dim raw = form.RawComp.Channels(0).Data.GetDrawYData(100)
            Pump(1.5)
            Assert.Equal(responses, form.Comp_Response.Channels(0).Data.GetDrawSize())
            Assert.Equal(raw, form.RawComp.Channels(0).Data.GetDrawYData(100))

            ' START resumes the flow, so new response points are added.
            form.Button3.PerformClick()
            Pump(1.5)
            Assert.True(form.Comp_Response.Channels(0).Data.GetDrawSize() > responses)
        End Using
    End Sub

    ''' <summary>
    ''' The channel-0 Y value of a scope at a point index.
    ''' </summary>
    Private Shared Function Level(scope As Mitov.PlotLab.Scope, index As Integer) As Double
        Return scope.Channels(0).Data.GetDrawYData(index)
    End Function

    <Fact>
    Sub TheHardwareBandPassDropsATuneOutsideIt()
        Using form = OpenForm(WriteWav(44100, 186 * Bin, 557 * Bin, Amplitude))
            form.FreqLow.Text = "500"
            form.FreqHigh.Text = "1500"
            form.Button3.PerformClick()
            Pump(2)
            ' The 1001 Hz compressor tone lies inside 500–1500 Hz and keeps its level. The 2999 Hz
            ' turbine tone lies outside and must fall below 1% of that level.
            Assert.Equal(Amplitude * 3.55, Level(form.Compressor, 186), Amplitude * 0.1)
            Assert.True(Level(form.Turbine, 557) < Amplitude * 3.55 * 0.01)
            ' The typed low edge reaches the BandPass2 component as 500.
            Assert.Equal(500.0, form.BandPass2.FreqLow)
        End Using
    End Sub

    <Fact>
    Sub TheWindowChoiceShapesTheSpectrum()
        Using form = OpenForm(WriteWav(44100, 186 * Bin, 557 * Bin, Amplitude))
            form.FFT_Cal.Text = "1"
            form.FFTWindow.Text = "Hanning"
            form.Button3.PerformClick()
            Pump(2)
            ' A Hann window halves a tone on a bin and puts a quarter on each neighbour.
            Assert.Equal(Amplitude / 2, Level(form.Compressor, 186), Amplitude * 0.01)
            Assert.Equal(Amplitude / 4, Level(form.Compressor, 187), Amplitude * 0.01)

            ' A new window name takes effect when START is pressed again.
            form.FFTWindow.Text = "Kaiser"
            form.Button3.PerformClick()
            Pump(1)
            Assert.Equal(Mitov.BasicLab.ExtendedWindowType.Kaiser, form.Fourier2.WindowType)
            form.Button4.PerformClick()
            ' After PAUSE, pressing START with an unrecognised name raises no exception and leaves
            ' the last window, Kaiser, in place.
            form.FFTWindow.Text = "Unknown"
            form.Button3.PerformClick()
            Assert.Equal(Mitov.BasicLab.ExtendedWindowType.Kaiser, form.Fourier1.WindowType)
        End Using
    End Sub

    <Fact>
    Sub TheGaugesAverageTheLastRmsAverageValues()
        ' Two silent transform blocks, then the tones: the averages of three step up in thirds.
        Using form = OpenForm(WriteWav(44100, 186 * Bin, 557 * Bin, Amplitude, 2 * 8192))
            form.RMS_Average.Text = "3"
            form.Button3.PerformClick()
            Pump(2)
            Dim data = form.Comp_Response.Channels(0).Data
            Dim full = Amplitude / 64 / 100
            ' Block RMS values 0, 0, full, full, full averaged over the last three give 0, 0,
            ' full/3, 2·full/3, full. Each point is rounded to the nearest third of full (1.5625)
            ' before comparing.
            Assert.Equal({0, 0, full / 3, full * 2 / 3, full}, Enumerable.Range(0, 5).Select(Function(i) Math.Round(data.GetDrawYData(i) / full * 3) * full / 3))
        End Using
    End Sub

End Class
