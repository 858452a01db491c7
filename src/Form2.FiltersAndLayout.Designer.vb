Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim SinkPin49 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading9 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue9 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SourcePin50 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin51 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SourcePin52 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin53 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SourcePin54 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin55 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SourcePin56 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin57 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SourcePin58 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin59 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading10 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue10 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SourcePin60 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin61 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading11 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue11 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SourcePin62 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SinkPin63 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading12 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue12 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        '
        'GenericReal2
        '
        Me.GenericReal2.InternalData = CType(resources.GetObject("GenericReal2.InternalData"), Vcl.VclBinaryData)
        Me.GenericReal2.OutputPin = SinkPin49
        ThreadingQueue9.Size = CType(15UI, UInteger)
        Threading9.Queue = ThreadingQueue9
        Me.GenericReal2.Threading = Threading9
        '
        'GenericRealValue3
        '
        Me.GenericRealValue3.InputPin = SourcePin50
        Me.GenericRealValue3.InternalData = CType(resources.GetObject("GenericRealValue3.InternalData"), Vcl.VclBinaryData)
        SinkPin51.ConnectionData = CType(resources.GetObject("SourcePin19.ConnectionData"), OpenWire.PinConnections)
        Me.GenericRealValue3.OutputPin = SinkPin51
        '
        'GenericRealValue4
        '
        Me.GenericRealValue4.InputPin = SourcePin52
        Me.GenericRealValue4.InternalData = CType(resources.GetObject("GenericRealValue4.InternalData"), Vcl.VclBinaryData)
        SinkPin53.ConnectionData = CType(resources.GetObject("SourcePin20.ConnectionData"), OpenWire.PinConnections)
        Me.GenericRealValue4.OutputPin = SinkPin53
        '
        'AverageValue5
        '
        Me.AverageValue5.Count = CType(10UI, UInteger)
        SourcePin54.ConnectionData = CType(resources.GetObject("SinkPin25.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue5.InputPin = SourcePin54
        SinkPin55.ConnectionData = CType(resources.GetObject("SourcePin21.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue5.OutputPin = SinkPin55
        '
        'AverageValue6
        '
        Me.AverageValue6.Count = CType(10UI, UInteger)
        SourcePin56.ConnectionData = CType(resources.GetObject("SinkPin26.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue6.InputPin = SourcePin56
        SinkPin57.ConnectionData = CType(resources.GetObject("SourcePin22.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue6.OutputPin = SinkPin57
        '
        'PowerSpectrum2
        '
        SourcePin58.ConnectionData = CType(resources.GetObject("SinkPin27.ConnectionData"), OpenWire.PinConnections)
        Me.PowerSpectrum2.InputPin = SourcePin58
        Me.PowerSpectrum2.Magnitude = True
        SinkPin59.ConnectionData = CType(resources.GetObject("SourcePin23.ConnectionData"), OpenWire.PinConnections)
        Me.PowerSpectrum2.OutputPin = SinkPin59
        Me.PowerSpectrum2.ProcessHalf = True
        ThreadingQueue10.Size = CType(15UI, UInteger)
        Threading10.Queue = ThreadingQueue10
        Me.PowerSpectrum2.Threading = Threading10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1109, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "Hrs"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(1001, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(138, 13)
        Me.Label16.TabIndex = 198
        Me.Label16.Text = "Enter ECU Turbine Runtime"
        '
        'RunTime
        '
        Me.RunTime.Location = New System.Drawing.Point(1003, 138)
        Me.RunTime.Name = "RunTime"
        Me.RunTime.Size = New System.Drawing.Size(100, 20)
        Me.RunTime.TabIndex = 197
        '
        'BandPass1
        '
        Me.BandPass1.Alpha = 1.0R
        Me.BandPass1.FreqHigh = 20000.0R
        Me.BandPass1.FreqLow = 0R
        SourcePin60.ConnectionData = CType(resources.GetObject("SinkPin28.ConnectionData"), OpenWire.PinConnections)
        Me.BandPass1.InputPin = SourcePin60
        SinkPin61.ConnectionData = CType(resources.GetObject("SourcePin24.ConnectionData"), OpenWire.PinConnections)
        Me.BandPass1.OutputPin = SinkPin61
        ThreadingQueue11.Size = CType(15UI, UInteger)
        Threading11.Queue = ThreadingQueue11
        Me.BandPass1.Threading = Threading11
        '
        'BandPass2
        '
        Me.BandPass2.Alpha = 1.0R
        Me.BandPass2.FreqHigh = 20000.0R
        Me.BandPass2.FreqLow = 0R
        SourcePin62.ConnectionData = CType(resources.GetObject("SinkPin29.ConnectionData"), OpenWire.PinConnections)
        Me.BandPass2.InputPin = SourcePin62
        SinkPin63.ConnectionData = CType(resources.GetObject("SourcePin25.ConnectionData"), OpenWire.PinConnections)
        Me.BandPass2.OutputPin = SinkPin63
        ThreadingQueue12.Size = CType(15UI, UInteger)
        Threading12.Queue = ThreadingQueue12
        Me.BandPass2.Threading = Threading12
        '
        'LabelF
        '
        Me.LabelF.AutoSize = True
        Me.LabelF.ForeColor = System.Drawing.Color.White
        Me.LabelF.Location = New System.Drawing.Point(17, 154)
        Me.LabelF.Name = "LabelF"
        Me.LabelF.Size = New System.Drawing.Size(111, 13)
        Me.LabelF.TabIndex = 49
        Me.LabelF.Text = "Low Frequency Cutoff"
        '
        'FreqLow
        '
        Me.FreqLow.Location = New System.Drawing.Point(18, 171)
        Me.FreqLow.Name = "FreqLow"
        Me.FreqLow.Size = New System.Drawing.Size(65, 20)
        Me.FreqLow.TabIndex = 48
        Me.FreqLow.Text = "0"
        Me.ToolTip1.SetToolTip(Me.FreqLow, "Used to scale RMS scale to match sensors,")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(17, 194)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(113, 13)
        Me.Label49.TabIndex = 51
        Me.Label49.Text = "High Frequency Cutoff"
        '
        'FreqHigh
        '
        Me.FreqHigh.Location = New System.Drawing.Point(18, 211)
        Me.FreqHigh.Name = "FreqHigh"
        Me.FreqHigh.Size = New System.Drawing.Size(65, 20)
        Me.FreqHigh.TabIndex = 50
        Me.FreqHigh.Text = "20000"
        Me.ToolTip1.SetToolTip(Me.FreqHigh, "Used to scale RMS scale to match sensors,")
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(89, 174)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 13)
        Me.Label50.TabIndex = 52
        Me.Label50.Text = "Hz"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(89, 214)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(20, 13)
        Me.Label51.TabIndex = 53
        Me.Label51.Text = "Hz"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1153, 659)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.RunTime)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TurbineName)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TestDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TestFreq)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.EGT)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RPM)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Raw)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "TaldeRex TurboScan V1.0 (Beta)"
        Me.Raw.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.SegmentGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Turbine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Compressor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Waterfall2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Waterfall1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.RawTurb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RawComp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.Turb_Response, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comp_Response, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.AudioIn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AudioToReal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AudioToReal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fourier1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fourier2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExternalWaterfallElement1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplyRealConst1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplyRealConst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplyRealConst5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplyRealConst6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenericReal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenericRealValue1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerSpectrum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AverageValue3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenericRealValue2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AverageValue4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenericReal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenericRealValue3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenericRealValue4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AverageValue5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AverageValue6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerSpectrum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandPass1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandPass2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
