' These handlers configure two parallel audio analysis chains, compute shaft, blade-pass and
' bearing frequencies from typed-in parameters, turn spectrum buffers into RMS acceleration and
' velocity values, and export results. The Start handler copies band edges, transform order,
' window type, calibration constants and averaging count into both chains before capture starts,
' so edits take effect only on the next start. Typing an RPM rewrites TestFreq, and that change
' event in turn recomputes the bearing frequencies. The export handler stops capture, then writes
' header fields and the four plotted series to one CSV file.
Imports System.Runtime.InteropServices
Imports Mitov.SignalLab
Imports System.IO


Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Sequential layout with four Integer fields in Left, Top, Right, Bottom order matches the
    ''' native window-rectangle structure that GetWindowRect fills in, so the field order must not
    ''' change.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure
#End Region

#Region "Button Declarations"

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Val parses the leading number and returns 0 for empty or non-numeric text, so a blank
        ' box sets a band edge to 0 rather than raising an error. Both band-pass filters get the
        ' same edges, so the two channels are filtered alike.
        BandPass1.FreqLow = Val(FreqLow.Text)
        BandPass1.FreqHigh = Val(FreqHigh.Text)
        BandPass2.FreqLow = Val(FreqLow.Text)
        BandPass2.FreqHigh = Val(FreqHigh.Text)

        ' Order is the smallest exponent n with 2^n at least (ComboBox1 number / FreqRes) / 2,
        ' taken as log10 ratio over log10(2). Example: 44100 and 1 give 22050, log2 about 14.43,
        ' so Order 15. Convert.ToUInt32 throws if ComboBox1 holds non-numeric text.
        Fourier1.Order = Math.Ceiling(Math.Log10((Convert.ToUInt32(ComboBox1.Text) / Val(FreqRes.Text)) / 2) / Math.Log10(2))
        Fourier2.Order = Math.Ceiling(Math.Log10((Convert.ToUInt32(ComboBox1.Text) / Val(FreqRes.Text)) / 2) / Math.Log10(2))

        ' Matching is exact and case-sensitive. Text that matches no branch leaves both transforms
        ' with their previous window type.
        If FFTWindow.Text = "Rect" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.Rectangular
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.Rectangular
        ElseIf FFTWindow.Text = "Bartlett" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.Bartlett
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.Bartlett
        ElseIf FFTWindow.Text = "FlatTop" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.FlatTop
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.FlatTop
        ElseIf FFTWindow.Text = "Blackman" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.Blackman
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.Blackman
        ElseIf FFTWindow.Text = "CosSum" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.CosineSum
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.CosineSum
        ElseIf FFTWindow.Text = "Hamming" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.Hamming
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.Hamming
        ElseIf FFTWindow.Text = "Hanning" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.Hanning
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.Hanning
        ElseIf FFTWindow.Text = "Kaiser" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.Kaiser
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.Kaiser
        ElseIf FFTWindow.Text = "None" Then
            Fourier1.WindowType = Mitov.BasicLab.ExtendedWindowType.NoWindow
            Fourier2.WindowType = Mitov.BasicLab.ExtendedWindowType.NoWindow
        End If

        ' The parsed calibration values are kept in form fields as well as pushed into the
        ' constant components: FFT calibration goes to 1 and 2, raw calibration to 5 and 6.
        FFT_Calibration = Val(FFT_Cal.Text)
        RAW_Calibration = Val(Raw_Cal.Text)

        ApplyRealConst1.Value = FFT_Calibration
        ApplyRealConst2.Value = FFT_Calibration
        ApplyRealConst5.Value = RAW_Calibration
        ApplyRealConst6.Value = RAW_Calibration

        ' One averaging count drives all four averaging components. Val returns a Double that is
        ' implicitly converted to the Count type.
        AverageValue3.Count = Val(RMS_Average.Text)
        AverageValue4.Count = Val(RMS_Average.Text)
        AverageValue5.Count = Val(RMS_Average.Text)
        AverageValue6.Count = Val(RMS_Average.Text)
        ' This timestamp is what the export writes as its first field, so it marks the start of
        ' the data set.
        TestDate.Text = DateTime.Now().ToString("yyyy/MM/dd HH:mm:ss") 'Logs the date and time of each data set
        ' Capture starts only after every setting above is applied, so the first buffer is
        ' processed with the new configuration.
        AudioIn1.Start()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Stopping leaves every setting in place; the next Start reapplies them from the text
        ' boxes.
        AudioIn1.Stop()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim WindowRect As RECT
        Dim hWnd As System.IntPtr
        Dim bmp As Bitmap
        Dim g As Graphics

        ' The window handle comes from the active window, and its screen rectangle gives the
        ' bitmap size as Right - Left by Bottom - Top.
        hWnd = GetActiveWindow
        GetWindowRect(hWnd, WindowRect)

        bmp = New Bitmap(WindowRect.Right - WindowRect.Left, WindowRect.Bottom - WindowRect.Top)
        g = Graphics.FromImage(bmp)
        ' CopyFromScreen copies whatever pixels are on screen inside that rectangle, including any
        ' window lying on top of the form.
        g.CopyFromScreen(New Point(WindowRect.Left, WindowRect.Top), Point.Empty, bmp.Size)
        g.Dispose()

        'ROUTINE TO SAVE SCREENSHOT

        bmp.Save("Turbine.png")
        ' The file name is relative, so the image lands in the current working directory and
        ' replaces any earlier Turbine.png.
        bmp.Dispose()

        'OPEN THE SAVED SCREENSHOT
        Process.Start("Turbine.png")

    End Sub


#End Region

#Region "Declarations for Ball Pass Frequencies"

    Private Sub RPM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPM.TextChanged

        ' RPM / 60 gives revolutions per second. Example: 90000 gives 1500.00, since the format
        ' forces two decimals. Writing TestFreq raises its TextChanged handler, which recomputes
        ' the bearing frequencies.
        TestFreq.Text = (Val(RPM.Text) / 60).ToString("#0.#0")
        ' The lines below read TestFreq back from its text, so they use the value already rounded
        ' to two decimals.
        RotorBalance.Text = Val(TestFreq.Text).ToString("#0.#0")
        MechLoose.Text = (2 * Val(TestFreq.Text)).ToString("#0.#0")
        ' Blade-pass is blade count times shaft frequency. Example: 12 blades at 1500.00 gives
        ' 18000.00.
        CompBladepass.Text = (Val(CompBlades.Text) * Val(TestFreq.Text)).ToString("#0.#0")
        TurbineBladepass.Text = (Val(TurbineBlades.Text) * Val(TestFreq.Text)).ToString("#0.#0")

    End Sub
    Private Sub NumBalls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumBalls.TextChanged

        ' With N balls, shaft frequency f, ratio r = BallDia / PitchDia and contact angle θ in
        ' degrees converted to radians: Ford = N/2·f·(1 − r·cosθ), Fird = N/2·f·(1 + r·cosθ), Fbd
        ' = f/r·(1 − r²cos²θ), Fc = f/2·(1 − r·cosθ). Example: N 8, f 100, r 0.2, θ 0 gives
        ' 320.00, 480.00, 480.00 and 40.00.
        Ford.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fird.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 + (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fbd.Text = ((Val(PitchDia.Text) / Val(BallDia.Text)) * Val(TestFreq.Text) * (1 - Val(BallDia.Text) / Val(PitchDia.Text) * Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos(Val(ContAng.Text) * Math.PI / 180) * Math.Cos(Val(ContAng.Text) * Math.PI / 180))).ToString("#0.#0")
        Fc.Text = (0.5 * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")

    End Sub
    ''' <summary>
    ''' The same four formulas are repeated in each input's handler, so any input edit refreshes all
    ''' outputs. A change to one copy must be made in all five handlers to keep them in agreement.
    ''' </summary>
    Private Sub BearingFreq_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestFreq.TextChanged
        Ford.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fird.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 + (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fbd.Text = ((Val(PitchDia.Text) / Val(BallDia.Text)) * Val(TestFreq.Text) * (1 - Val(BallDia.Text) / Val(PitchDia.Text) * Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos(Val(ContAng.Text) * Math.PI / 180) * Math.Cos(Val(ContAng.Text) * Math.PI / 180))).ToString("#0.#0")
        Fc.Text = (0.5 * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")

    End Sub
    ''' <summary>
    ''' Floating-point division is used throughout, so a blank or zero diameter gives Infinity or
    ''' NaN text rather than an exception.
    ''' </summary>
    Private Sub BallDia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BallDia.TextChanged
        Ford.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fird.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 + (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fbd.Text = ((Val(PitchDia.Text) / Val(BallDia.Text)) * Val(TestFreq.Text) * (1 - Val(BallDia.Text) / Val(PitchDia.Text) * Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos(Val(ContAng.Text) * Math.PI / 180) * Math.Cos(Val(ContAng.Text) * Math.PI / 180))).ToString("#0.#0")
        Fc.Text = (0.5 * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")

    End Sub
    Private Sub PitchDia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PitchDia.TextChanged
        Ford.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fird.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 + (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fbd.Text = ((Val(PitchDia.Text) / Val(BallDia.Text)) * Val(TestFreq.Text) * (1 - Val(BallDia.Text) / Val(PitchDia.Text) * Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos(Val(ContAng.Text) * Math.PI / 180) * Math.Cos(Val(ContAng.Text) * Math.PI / 180))).ToString("#0.#0")
        Fc.Text = (0.5 * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")

    End Sub
    Private Sub ContAng_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContAng.TextChanged
        Ford.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fird.Text = (0.5 * Val(NumBalls.Text) * Val(TestFreq.Text) * (1 + (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")
        Fbd.Text = ((Val(PitchDia.Text) / Val(BallDia.Text)) * Val(TestFreq.Text) * (1 - Val(BallDia.Text) / Val(PitchDia.Text) * Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos(Val(ContAng.Text) * Math.PI / 180) * Math.Cos(Val(ContAng.Text) * Math.PI / 180))).ToString("#0.#0")
        Fc.Text = (0.5 * Val(TestFreq.Text) * (1 - (Val(BallDia.Text) / Val(PitchDia.Text) * Math.Cos((Val(ContAng.Text) * Math.PI) / 180)))).ToString("#0.#0")

    End Sub
    ''' <summary>
    ''' Only the compressor blade-pass and the shared shaft values are refreshed here; the turbine
    ''' blade-pass keeps its last value.
    ''' </summary>
    Private Sub CompBlades_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompBlades.TextChanged
        RotorBalance.Text = Val(TestFreq.Text).ToString("#0.#0")
        MechLoose.Text = (2 * Val(TestFreq.Text)).ToString("#0.#0")
        CompBladepass.Text = (Val(CompBlades.Text) * Val(TestFreq.Text)).ToString("#0.#0")
    End Sub
    Private Sub TurbineBlades_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurbineBlades.TextChanged
        RotorBalance.Text = Val(TestFreq.Text).ToString("#0.#0")
        MechLoose.Text = (2 * Val(TestFreq.Text)).ToString("#0.#0")
        TurbineBladepass.Text = (Val(TurbineBlades.Text) * Val(TestFreq.Text)).ToString("#0.#0")

    End Sub

#End Region

#Region "G-Value Calculations"
    ''' <summary>
    ''' Each bin i of the buffer is treated as amplitude at i × FreqInc, with FreqInc = Nyquist / m.
    ''' Example: 44100 Hz and m = 8192 give about 2.69 Hz per bin.
    ''' </summary>
    Private Sub GenericReal1_ProcessData(ByVal Sender As Object, ByVal Args As Mitov.SignalLab.ProcessRealNotifyArgs) Handles GenericReal1.ProcessData
        Dim InBuf As Array

        InBuf = Args.InBuffer.ToArray

        Dim m As Integer = CInt(Args.InBuffer.GetSize())
        Dim SampleRate As Double = AudioIn1.AudioFormat.SampleRate
        Dim Fnyquist As Double = SampleRate / 2
        Dim FreqInc As Double = Fnyquist / m         'frequency increment Fn/m
        Dim Av_Accel As Double
        Dim Av_Vel As Double
        Dim Lvl As Double
        Dim VelLvl As Double
        Dim i As Integer

        Av_Accel = 0
        Av_Vel = 0

        ' The loop starts at bin 1 because bin 0 sits at 0 Hz, where the velocity division would
        ' be by zero.
        For i = 1 To m - 1
            Lvl = InBuf(i)

            ' Dividing by 2πf converts each acceleration amplitude to velocity. Example: bin 10 at
            ' about 26.9 Hz divides by about 169.
            VelLvl = InBuf(i) / (2 * Math.PI * i * FreqInc)
            Av_Accel += Lvl * Lvl
            Av_Vel += VelLvl * VelLvl

        Next i

        ' Sums of squares are divided by m, even though only m − 1 bins were added, then
        ' square-rooted and scaled down by 100.
        Dim G_Vel As Double = Math.Sqrt(1 / m * Av_Vel) / 100
        Dim G_RMS As Double = Math.Sqrt(1 / m * Av_Accel) / 100

        ' The first chain's results go to value components 1 and 2; the handler for GenericReal2
        ' fills 3 and 4.
        GenericRealValue1.Value = G_Vel

        GenericRealValue2.Value = G_RMS

    End Sub

    Private Sub Clear_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Button.Click
        ' Only the two response plots are cleared; the spectrum plots keep their data.
        Comp_Response.Channels(0).Data.Clear()
        Turb_Response.Channels(0).Data.Clear()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Capture stops first, so the plotted data does not change while it is being sized and
        ' written. Capture stays stopped after this handler until Start is clicked again.
        AudioIn1.Stop()
        Dim Compstr, Turbstr, Compresponse, Turbine_response As String
        Dim SampleSize As Integer = Compressor.Channels(0).Data.GetDrawSize
        Dim SampleSize2 As Integer = Turbine.Channels(0).Data.GetDrawSize
        Dim SampleSize3 As Integer = Comp_Response.Channels(0).Data.GetDrawSize
        Dim SampleSize4 As Integer = Turb_Response.Channels(0).Data.GetDrawSize

        Dim SampleRate As Double = AudioIn1.AudioFormat.SampleRate
        Dim Fnyquist As Double = SampleRate / 2

        Dim FD As New SaveFileDialog 'Object FD is the SaveFileDialog object
        FD.Filter = "CSV [*.csv*]|*.csv|All Files [*.*]|*.*"
        FD.CheckPathExists = True
        FD.Title = "Save Compressor Spectrum Data"

        ' Cancel writes nothing. An exception inside the Try shows its own message.
        If FD.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        ' Starting at Nothing lets the Finally block close the writer only if the file was
        ' actually opened.
        Dim MSW As StreamWriter = Nothing
        Try
            MSW = File.CreateText(FD.FileName)
            MSW.WriteLine("#### Date / Time ####")
            MSW.WriteLine(TestDate.Text)
            MSW.WriteLine("#### Turbine Name ####")
            MSW.WriteLine(TurbineName.Text)
            MSW.WriteLine("#### Turbine Runtime ####")
            MSW.WriteLine(RunTime.Text)
            MSW.WriteLine("#### Turbine RPM ####")
            MSW.WriteLine(RPM.Text)
            MSW.WriteLine("#### Turbine EGT ####")
            MSW.WriteLine(EGT.Text)
            MSW.WriteLine("#### Compressor Acceleration RMS ####")
            MSW.WriteLine(SegmentGauge1.Value.ToString)
            MSW.WriteLine("#### Turbine Acceleration RMS ####")
            MSW.WriteLine(SegmentGauge2.Value.ToString)
            MSW.WriteLine("#### Compressor Velocity RMS ####")
            MSW.WriteLine(SegmentGauge3.Value.ToString)
            MSW.WriteLine("#### Turbine Velocity RMS ####")
            MSW.WriteLine(SegmentGauge4.Value.ToString)
            MSW.WriteLine("#### Compressor Spectrum Data ####")

            ' Index 0 is skipped. Each draw X is scaled by 1 / SampleSize × Nyquist into hertz.
            ' Example: X 512 of 1024 points at 44100 Hz gives 11025. Flushing every line keeps the
            ' rows already written on disk if a later step fails.
            For x As Integer = 1 To SampleSize - 1
                Compstr = ((Compressor.Channels(0).Data.GetDrawXData(x)) / SampleSize * Fnyquist) & "," & Compressor.Channels(0).Data.GetDrawYData(x)
                MSW.WriteLine(Compstr)  'Writes out x and y data
                MSW.Flush()

            Next

            MSW.WriteLine("")
            MSW.WriteLine("#### Turbine Spectrum Data ####")

            For z As Integer = 1 To SampleSize2 - 1
                Turbstr = ((Turbine.Channels(0).Data.GetDrawXData(z)) / SampleSize2 * Fnyquist) & "," & Turbine.Channels(0).Data.GetDrawYData(z)
                MSW.WriteLine(Turbstr)  'Writes out x and y data
                MSW.Flush()
            Next
            MSW.WriteLine("")
            MSW.WriteLine("#### Compressor Response Data ####")

            For a As Integer = 1 To SampleSize3 - 1
                ' Response X values are divided by 10 instead of being scaled by the sample rate.
                Compresponse = ((Comp_Response.Channels(0).Data.GetDrawXData(a)) / 10) & "," & Comp_Response.Channels(0).Data.GetDrawYData(a)
                MSW.WriteLine(Compresponse)  'Writes out x and y data
                MSW.Flush()
            Next
            MSW.WriteLine("")
            MSW.WriteLine("#### Turbine Response Data ####")

            For b As Integer = 1 To SampleSize4 - 1
                Turbine_response = ((Turb_Response.Channels(0).Data.GetDrawXData(b)) / 10) & "," & Turb_Response.Channels(0).Data.GetDrawYData(b)
                MSW.WriteLine(Turbine_response)  'Writes out x and y data
                MSW.Flush()
            Next

            MSW.Flush()
            MSW.Close()
            ' The success message appears only after every section has been written and the file
            ' closed. A second Close in Finally on the same writer does nothing further.
            MsgBox("Write process has been completed. Click START Button to continue.")
        Catch ex As Exception
            ' Any exception during opening or writing is reported here. The file may then hold
            ' only the sections written before the failure.
            MsgBox("Error! " & ex.Message & " Click START Button to continue...")
        Finally
            If MSW IsNot Nothing Then MSW.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same computation as GenericReal1_ProcessData, applied to the second chain, with results
    ''' going to value components 3 and 4.
    ''' </summary>
    Private Sub GenericReal2_ProcessData(ByVal Sender As Object, ByVal Args As Mitov.SignalLab.ProcessRealNotifyArgs) Handles GenericReal2.ProcessData
        Dim InBuf As Array

        InBuf = Args.InBuffer.ToArray

        Dim m As Integer = CInt(Args.InBuffer.GetSize())
        Dim SampleRate As Double = AudioIn1.AudioFormat.SampleRate
        Dim Fnyquist As Double = SampleRate / 2
        Dim FreqInc As Double = Fnyquist / m         'frequency increment Fn/m
        Dim Av_Accel As Double
        Dim Av_Vel As Double
        Dim Lvl As Double
        Dim VelLvl As Double
        Dim i As Integer

        Av_Accel = 0
        Av_Vel = 0

        For i = 1 To m - 1
            Lvl = InBuf(i)

            VelLvl = InBuf(i) / (2 * Math.PI * i * FreqInc)
            Av_Accel += Lvl * Lvl
            Av_Vel += VelLvl * VelLvl

        Next i

        Dim G_Vel As Double = Math.Sqrt(1 / m * Av_Vel) / 100
        Dim G_RMS As Double = Math.Sqrt(1 / m * Av_Accel) / 100

        GenericRealValue3.Value = G_Vel

        GenericRealValue4.Value = G_RMS

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Application.Exit closes every open form and ends the message loop. Capture is not
        ' stopped explicitly first.
        Application.Exit()
    End Sub
#End Region

End Class
