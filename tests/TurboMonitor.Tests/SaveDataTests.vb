' Save Data and Clear Data: the CSV written from what the displays show, and the cleared responses.
Public Class SaveDataTests

    ''' <summary>
    ''' Returns the lines after the "#### title ####" header, up to the next header or a blank line.
    ''' A missing header gives an empty array, because SkipWhile then consumes every line.
    ''' </summary>
    Private Shared Function Section(lines As String(), title As String) As String()
        Return lines.SkipWhile(Function(line) line <> $"#### {title} ####").Skip(1).TakeWhile(Function(line) Not line.StartsWith("####") AndAlso line <> "").ToArray()
    End Function

    ' The Hz of the section's row with the largest value.
    Private Shared Function PeakRowHz(rows As String()) As Double
        ' Each row is "Hz,value". The row with the largest value wins and its first field is
        ' returned; on a tie the earliest row wins, and an empty section throws from First.
        Return rows.Select(Function(row) row.Split(","c).Select(AddressOf Double.Parse).ToArray()).OrderByDescending(Function(pair) pair(1)).First()(0)
    End Function

    <Fact>
    Sub SaveDataWritesTheHeaderGaugesSpectraAndResponsesThenStaysPaused()
        Dim csv = IO.Path.Combine(IO.Path.GetTempPath(), "turbine.csv")
        ' Deleting first means a file left by an earlier run cannot satisfy the assertions.
        IO.File.Delete(csv)
        ' A 44.1 kHz WAV with 1000 Hz on the left channel and 3000 Hz on the right, read by the
        ' compressor and turbine displays respectively.
        Using form = OpenForm(WriteWav(44100, 1000, 3000, 10000)), dialogs As New DialogAnswerer(csv)
            form.TurbineName.Text = "Kolibri"
            form.RunTime.Text = "12.5"
            form.RPM.Text = "61000"
            form.EGT.Text = "640"
            form.Button3.PerformClick()
            Pump(2.5)
            form.Button6.PerformClick()
            ' The response count is taken right after saving and checked again after a second of
            ' pumping, so equal counts mean the save left the flow paused.
            Dim responses = form.Comp_Response.Channels(0).Data.GetDrawSize()
            Pump(1)

            ' The answerer records the save dialog's title first, then the completion message's
            ' text.
            Assert.Equal({"Save Compressor Spectrum Data", "Write process has been completed. Click START Button to continue."}, dialogs.Answered)
            Assert.Equal(responses, form.Comp_Response.Channels(0).Data.GetDrawSize())
            Dim lines = IO.File.ReadAllLines(csv)
            Assert.Equal({form.TestDate.Text}, Section(lines, "Date / Time"))
            Assert.Equal({"Kolibri"}, Section(lines, "Turbine Name"))
            Assert.Equal({"12.5"}, Section(lines, "Turbine Runtime"))
            Assert.Equal({"61000"}, Section(lines, "Turbine RPM"))
            Assert.Equal({"640"}, Section(lines, "Turbine EGT"))
            Assert.Equal({form.SegmentGauge1.Value.ToString()}, Section(lines, "Compressor Acceleration RMS"))
            Assert.Equal({form.SegmentGauge4.Value.ToString()}, Section(lines, "Turbine Velocity RMS"))
            ' The 4096-point spectrum spans 0 to 22050 Hz, so one row is about 5.38 Hz wide, and
            ' the peak may fall one row either side of the tone.
            Dim bin = 22050 / 4096
            Assert.InRange(PeakRowHz(Section(lines, "Compressor Spectrum Data")), 1000 - bin, 1000 + bin)
            Assert.InRange(PeakRowHz(Section(lines, "Turbine Spectrum Data")), 3000 - bin, 3000 + bin)
            ' Each section has one row fewer than its display has points: 4095 for the 4096-point
            ' spectrum, and responses − 1 for the response plot.
            Assert.Equal(4095, Section(lines, "Turbine Spectrum Data").Length)
            Assert.Equal(responses - 1, Section(lines, "Compressor Response Data").Length)
            ' The first turbine response row is at time 0.1.
            Assert.Equal("0.1", Section(lines, "Turbine Response Data").First().Split(","c)(0))
        End Using
    End Sub

    <Fact>
    Sub CancellingTheFileDialogWritesNothingAndShowsNoMessage()
        ' A Nothing file name cancels the dialog, so only its title is recorded and no completion
        ' message follows.
        Using form = OpenForm(), dialogs As New DialogAnswerer(Nothing)
            form.Button6.PerformClick()
            Assert.Equal({"Save Compressor Spectrum Data"}, dialogs.Answered)
        End Using
    End Sub

    <Fact>
    Sub ClearDataEmptiesTheResponsesAndKeepsTheSpectra()
        Dim csv = IO.Path.Combine(IO.Path.GetTempPath(), "cleared.csv")
        IO.File.Delete(csv)
        Using form = OpenForm(WriteWav(44100, 1000, 3000, 10000)), dialogs As New DialogAnswerer(csv)
            form.Button3.PerformClick()
            Pump(2)
            ' Pausing before Clear Data keeps new blocks from refilling the responses before they
            ' are checked.
            form.Button4.PerformClick()
            form.Clear_Button.PerformClick()
            Assert.Equal(0, form.Comp_Response.Channels(0).Data.GetDrawSize())
            Assert.Equal(0, form.Turb_Response.Channels(0).Data.GetDrawSize())

            form.Button6.PerformClick()
            Dim lines = IO.File.ReadAllLines(csv)
            Assert.Empty(Section(lines, "Compressor Response Data"))
            Assert.Empty(Section(lines, "Turbine Response Data"))
            ' Clearing empties only the response sections; the compressor spectrum still saves its
            ' 4095 rows.
            Assert.Equal(4095, Section(lines, "Compressor Spectrum Data").Length)
        End Using
    End Sub

End Class
