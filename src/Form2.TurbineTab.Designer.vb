Partial Class Form2
    Inherits System.Windows.Forms.Form
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim ScopeChannel17 As Mitov.PlotLab.ScopeChannel = New Mitov.PlotLab.ScopeChannel()
        Dim ScopePoints17 As Mitov.PlotLab.ScopePoints = New Mitov.PlotLab.ScopePoints()
        Dim VclPen25 As Vcl.VclPen = New Vcl.VclPen()
        Dim ScopeDataView10 As Mitov.PlotLab.ScopeDataView = New Mitov.PlotLab.ScopeDataView()
        Dim DisplayViewBackground12 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayGridLineSettings10 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen26 As Vcl.VclPen = New Vcl.VclPen()
        Dim DataChartHighlighting3 As Mitov.PlotLab.DataChartHighlighting = New Mitov.PlotLab.DataChartHighlighting()
        Dim ChannelItemHighlighting5 As Mitov.PlotLab.ChannelItemHighlighting = New Mitov.PlotLab.ChannelItemHighlighting()
        Dim ChannelItemHighlighting6 As Mitov.PlotLab.ChannelItemHighlighting = New Mitov.PlotLab.ChannelItemHighlighting()
        Dim DisplayItemHighlighting29 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting30 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting31 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting32 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting33 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim ChannelMouseHitPoint3 As Mitov.PlotLab.ChannelMouseHitPoint = New Mitov.PlotLab.ChannelMouseHitPoint()
        Dim OptionalLabel3 As Mitov.BasicLab.OptionalLabel = New Mitov.BasicLab.OptionalLabel()
        Dim DisplayItemHighlighting34 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim PinList9 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Dim ScopeLegendView5 As Mitov.PlotLab.ScopeLegendView = New Mitov.PlotLab.ScopeLegendView()
        Dim DisplayViewBackground13 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim LegendViewButtonSettings3 As Mitov.PlotLab.LegendViewButtonSettings = New Mitov.PlotLab.LegendViewButtonSettings()
        Dim LegendGroup5 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel5 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup6 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel6 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup7 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel7 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup8 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel8 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup9 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel9 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup10 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel10 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup11 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel11 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayViewSize9 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim LegendGroup12 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel12 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayTitle7 As Mitov.PlotLab.DisplayTitle = New Mitov.PlotLab.DisplayTitle()
        Dim DisplayViewBackground14 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayViewSize10 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayToolBar7 As Mitov.PlotLab.DisplayToolBar = New Mitov.PlotLab.DisplayToolBar()
        Dim DisplayToolBarButtons7 As Mitov.PlotLab.DisplayToolBarButtons = New Mitov.PlotLab.DisplayToolBarButtons()
        Dim DisplayToolBarButton4 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage4 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton5 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage5 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton6 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage6 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton7 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage7 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton8 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage8 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton9 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage9 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton10 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage10 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ToolBarButtonSize7 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton11 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage11 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton12 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage12 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton13 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage13 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton14 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage14 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton15 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage15 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton16 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage16 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton17 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage17 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ToolBarPosition7 As Mitov.PlotLab.ToolBarPosition = New Mitov.PlotLab.ToolBarPosition()
        Dim DisplayTrails3 As Mitov.PlotLab.DisplayTrails = New Mitov.PlotLab.DisplayTrails()
        Dim ScopeXAxis5 As Mitov.PlotLab.ScopeXAxis = New Mitov.PlotLab.ScopeXAxis()
        Dim DisplayTitleLabel5 As Mitov.PlotLab.DisplayTitleLabel = New Mitov.PlotLab.DisplayTitleLabel()
        Dim DisplayViewBackground15 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings5 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim DisplayAxisCursorSettings5 As Mitov.PlotLab.DisplayAxisCursorSettings = New Mitov.PlotLab.DisplayAxisCursorSettings()
        Dim DisplayGridDirectionalLinesSettings5 As Mitov.PlotLab.DisplayGridDirectionalLinesSettings = New Mitov.PlotLab.DisplayGridDirectionalLinesSettings()
        Dim DisplayGridLineSettings11 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen27 As Vcl.VclPen = New Vcl.VclPen()
        Dim DisplayGridLineSettings12 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen28 As Vcl.VclPen = New Vcl.VclPen()
        Dim AxisFormat5 As Mitov.PlotLab.AxisFormat = New Mitov.PlotLab.AxisFormat()
        Dim MajorTicks5 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart5 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MaxAxisValue5 As Mitov.PlotLab.MaxAxisValue = New Mitov.PlotLab.MaxAxisValue()
        Dim DisplayValueRange5 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue9 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue10 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue5 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim ScopeMaxSample5 As Mitov.PlotLab.ScopeMaxSample = New Mitov.PlotLab.ScopeMaxSample()
        Dim AxisValue5 As Mitov.PlotLab.AxisValue = New Mitov.PlotLab.AxisValue()
        Dim DisplayValueRange6 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue11 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue12 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue6 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim MinorTicks5 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim AxisToolBar5 As Mitov.PlotLab.AxisToolBar = New Mitov.PlotLab.AxisToolBar()
        Dim AxisToolBarButtons5 As Mitov.PlotLab.AxisToolBarButtons = New Mitov.PlotLab.AxisToolBarButtons()
        Dim ToolBarButtonSize8 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton18 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage18 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton19 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage19 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton20 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage20 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton21 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage21 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ScopeXAxisUnitScale5 As Mitov.PlotLab.ScopeXAxisUnitScale = New Mitov.PlotLab.ScopeXAxisUnitScale()
        Dim DisplayViewSize11 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayAxisZoom5 As Mitov.PlotLab.DisplayAxisZoom = New Mitov.PlotLab.DisplayAxisZoom()
        Dim DisplayValueRange7 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue13 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue14 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim StatePin9 As OpenWire.Proxy.StatePin = New OpenWire.Proxy.StatePin()
        Dim PinList10 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Sample Rate (Default = 44100)")
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.TurbineBladepass)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.CompBladepass)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.MechLoose)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.RotorBalance)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.TurbineBlades)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.CompBlades)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Fc)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Fbd)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Fird)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Ford)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.ContAng)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.PitchDia)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.BallDia)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.NumBalls)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(961, 609)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Turbine"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.TurboMonitor.My.Resources.Resources.bearing
        Me.PictureBox1.Location = New System.Drawing.Point(108, 350)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(259, 218)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 220
        Me.PictureBox1.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(811, 371)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 13)
        Me.Label42.TabIndex = 219
        Me.Label42.Text = "Hz"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(811, 336)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(20, 13)
        Me.Label43.TabIndex = 218
        Me.Label43.Text = "Hz"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(592, 371)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 13)
        Me.Label44.TabIndex = 217
        Me.Label44.Text = "Turbine Bladepass"
        '
        'TurbineBladepass
        '
        Me.TurbineBladepass.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TurbineBladepass.Location = New System.Drawing.Point(705, 368)
        Me.TurbineBladepass.Name = "TurbineBladepass"
        Me.TurbineBladepass.Size = New System.Drawing.Size(100, 20)
        Me.TurbineBladepass.TabIndex = 216
        Me.TurbineBladepass.Text = "0"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(573, 336)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(114, 13)
        Me.Label45.TabIndex = 215
        Me.Label45.Text = "Compressor Bladepass"
        '
        'CompBladepass
        '
        Me.CompBladepass.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CompBladepass.Location = New System.Drawing.Point(705, 333)
        Me.CompBladepass.Name = "CompBladepass"
        Me.CompBladepass.Size = New System.Drawing.Size(100, 20)
        Me.CompBladepass.TabIndex = 214
        Me.CompBladepass.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(603, 224)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(171, 17)
        Me.Label37.TabIndex = 213
        Me.Label37.Text = "Critical Rotor Frequencies"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(811, 303)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 13)
        Me.Label38.TabIndex = 212
        Me.Label38.Text = "Hz"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(811, 268)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 13)
        Me.Label39.TabIndex = 211
        Me.Label39.Text = "Hz"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(577, 303)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 13)
        Me.Label40.TabIndex = 210
        Me.Label40.Text = "Mechanical Loosness"
        '
        'MechLoose
        '
        Me.MechLoose.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MechLoose.Location = New System.Drawing.Point(705, 300)
        Me.MechLoose.Name = "MechLoose"
        Me.MechLoose.Size = New System.Drawing.Size(100, 20)
        Me.MechLoose.TabIndex = 209
        Me.MechLoose.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(612, 268)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(75, 13)
        Me.Label41.TabIndex = 208
        Me.Label41.Text = "Rotor Balance"
        '
        'RotorBalance
        '
        Me.RotorBalance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RotorBalance.Location = New System.Drawing.Point(705, 265)
        Me.RotorBalance.Name = "RotorBalance"
        Me.RotorBalance.Size = New System.Drawing.Size(100, 20)
        Me.RotorBalance.TabIndex = 207
        Me.RotorBalance.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(105, 98)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(144, 13)
        Me.Label36.TabIndex = 206
        Me.Label36.Text = "Number of blades on Turbine"
        '
        'TurbineBlades
        '
        Me.TurbineBlades.Location = New System.Drawing.Point(267, 95)
        Me.TurbineBlades.Name = "TurbineBlades"
        Me.TurbineBlades.Size = New System.Drawing.Size(100, 20)
        Me.TurbineBlades.TabIndex = 205
        Me.TurbineBlades.Text = "19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(86, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 13)
        Me.Label20.TabIndex = 204
        Me.Label20.Text = "Number of blades on Compressor"
        '
        'CompBlades
        '
        Me.CompBlades.Location = New System.Drawing.Point(267, 58)
        Me.CompBlades.Name = "CompBlades"
        Me.CompBlades.Size = New System.Drawing.Size(100, 20)
        Me.CompBlades.TabIndex = 203
        Me.CompBlades.Text = "6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label21.Location = New System.Drawing.Point(88, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(146, 36)
        Me.Label21.TabIndex = 202
        Me.Label21.Text = "Rotor Data"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(373, 308)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 13)
        Me.Label18.TabIndex = 201
        Me.Label18.Text = "deg"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(373, 271)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 200
        Me.Label17.Text = "mm"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(373, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 199
        Me.Label19.Text = "mm"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(603, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(185, 17)
        Me.Label22.TabIndex = 195
        Me.Label22.Text = "Critical Bearing Frequencies"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(811, 189)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 13)
        Me.Label23.TabIndex = 194
        Me.Label23.Text = "Hz"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(811, 150)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 193
        Me.Label24.Text = "Hz"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(811, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 13)
        Me.Label25.TabIndex = 192
        Me.Label25.Text = "Hz"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(811, 77)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 191
        Me.Label26.Text = "Hz"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(602, 184)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 13)
        Me.Label27.TabIndex = 190
        Me.Label27.Text = "Cage Frequency"
        '
        'Fc
        '
        Me.Fc.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Fc.Location = New System.Drawing.Point(705, 181)
        Me.Fc.Name = "Fc"
        Me.Fc.Size = New System.Drawing.Size(100, 20)
        Me.Fc.TabIndex = 189
        Me.Fc.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(628, 148)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 13)
        Me.Label28.TabIndex = 188
        Me.Label28.Text = "Ball Defect"
        '
        'Fbd
        '
        Me.Fbd.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Fbd.Location = New System.Drawing.Point(705, 145)
        Me.Fbd.Name = "Fbd"
        Me.Fbd.Size = New System.Drawing.Size(100, 20)
        Me.Fbd.TabIndex = 187
        Me.Fbd.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(604, 112)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(95, 13)
        Me.Label29.TabIndex = 186
        Me.Label29.Text = "Inner Race Defect"
        '
        'Fird
        '
        Me.Fird.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Fird.Location = New System.Drawing.Point(705, 109)
        Me.Fird.Name = "Fird"
        Me.Fird.Size = New System.Drawing.Size(100, 20)
        Me.Fird.TabIndex = 185
        Me.Fird.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(590, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(97, 13)
        Me.Label30.TabIndex = 184
        Me.Label30.Text = "Outer Race Defect"
        '
        'Ford
        '
        Me.Ford.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Ford.Location = New System.Drawing.Point(705, 74)
        Me.Ford.Name = "Ford"
        Me.Ford.Size = New System.Drawing.Size(100, 20)
        Me.Ford.TabIndex = 183
        Me.Ford.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(175, 308)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 182
        Me.Label31.Text = "Contact Angle"
        '
        'ContAng
        '
        Me.ContAng.Location = New System.Drawing.Point(267, 305)
        Me.ContAng.Name = "ContAng"
        Me.ContAng.Size = New System.Drawing.Size(100, 20)
        Me.ContAng.TabIndex = 181
        Me.ContAng.Text = "20"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(173, 271)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 13)
        Me.Label32.TabIndex = 180
        Me.Label32.Text = "Pitch Diameter"
        '
        'PitchDia
        '
        Me.PitchDia.Location = New System.Drawing.Point(267, 268)
        Me.PitchDia.Name = "PitchDia"
        Me.PitchDia.Size = New System.Drawing.Size(100, 20)
        Me.PitchDia.TabIndex = 179
        Me.PitchDia.Text = "16.75"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(180, 235)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(69, 13)
        Me.Label33.TabIndex = 178
        Me.Label33.Text = "Ball Diameter"
        '
        'BallDia
        '
        Me.BallDia.Location = New System.Drawing.Point(267, 232)
        Me.BallDia.Name = "BallDia"
        Me.BallDia.Size = New System.Drawing.Size(100, 20)
        Me.BallDia.TabIndex = 177
        Me.BallDia.Text = "3.968"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(169, 200)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 176
        Me.Label34.Text = "Number of balls"
        '
        'NumBalls
        '
        Me.NumBalls.Location = New System.Drawing.Point(267, 197)
        Me.NumBalls.Name = "NumBalls"
        Me.NumBalls.Size = New System.Drawing.Size(100, 20)
        Me.NumBalls.TabIndex = 175
        Me.NumBalls.Text = "8"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label35.Location = New System.Drawing.Point(88, 145)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(224, 36)
        Me.Label35.TabIndex = 173
        Me.Label35.Text = "Ball Bearing Data"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.Turb_Response)
        Me.TabPage6.Controls.Add(Me.Comp_Response)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(961, 609)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Response"
        '
        'Turb_Response
        '
        Me.Turb_Response.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeChannel17.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeChannel17.MouseCursor = System.Windows.Forms.Cursors.Default
        ScopeChannel17.Name = "Ch2"
        ScopePoints17.Brush = New Vcl.VclBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)), 0)
        VclPen25.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen25.InternalData = CType(resources.GetObject("VclPen25.InternalData"), Vcl.VclBinaryData)
        ScopePoints17.Pen = VclPen25
        ScopePoints17.Size = CType(3, UInt32)
        ScopeChannel17.Points = ScopePoints17
        ScopeChannel17.SizeLimit = CType(0, UInt32)
        ScopeChannel17.XAxisIndex = 0
        ScopeChannel17.YAxisIndex = 0
        Me.Turb_Response.Channels.AddRange(New Mitov.PlotLab.ScopeChannel() {ScopeChannel17})
        DisplayViewBackground12.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeDataView10.Background = DisplayViewBackground12
        VclPen26.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen26.InternalData = CType(resources.GetObject("VclPen26.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings10.Pen = VclPen26
        ScopeDataView10.Border = DisplayGridLineSettings10
        Me.Turb_Response.DataView = ScopeDataView10
        ChannelItemHighlighting5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.ChannelLinks = ChannelItemHighlighting5
        ChannelItemHighlighting6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.Channels = ChannelItemHighlighting6
        DisplayItemHighlighting29.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.CursorLinks = DisplayItemHighlighting29
        DisplayItemHighlighting30.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.Cursors = DisplayItemHighlighting30
        DisplayItemHighlighting31.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.Ellipses = DisplayItemHighlighting31
        DisplayItemHighlighting32.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.Labels = DisplayItemHighlighting32
        DisplayItemHighlighting33.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.Markers = DisplayItemHighlighting33
        ChannelMouseHitPoint3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        OptionalLabel3.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        ChannelMouseHitPoint3.PointLabel = OptionalLabel3
        DataChartHighlighting3.MouseHitPoint = ChannelMouseHitPoint3
        DisplayItemHighlighting34.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting3.Zones = DisplayItemHighlighting34
        Me.Turb_Response.Highlighting = DataChartHighlighting3
        PinList9.ConnectionData = CType(resources.GetObject("PinList9.ConnectionData"), OpenWire.PinConnections)
        Me.Turb_Response.InputPins = PinList9
        Me.Turb_Response.InternalData = CType(resources.GetObject("Turb_Response.InternalData"), Vcl.VclBinaryData)
        DisplayViewBackground13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeLegendView5.Background = DisplayViewBackground13
        LegendViewButtonSettings3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.Cursor = System.Windows.Forms.Cursors.Default
        LegendViewButtonSettings3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings3.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeLegendView5.Buttons = LegendViewButtonSettings3
        DisplayLabel5.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup5.Caption = DisplayLabel5
        LegendGroup5.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.ChannelLinks = LegendGroup5
        DisplayLabel6.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup6.Caption = DisplayLabel6
        LegendGroup6.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.Channels = LegendGroup6
        DisplayLabel7.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup7.Caption = DisplayLabel7
        LegendGroup7.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.CursorLinks = LegendGroup7
        DisplayLabel8.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup8.Caption = DisplayLabel8
        LegendGroup8.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.Cursors = LegendGroup8
        DisplayLabel9.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup9.Caption = DisplayLabel9
        LegendGroup9.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.Ellipses = LegendGroup9
        ScopeLegendView5.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        ScopeLegendView5.InternalData = CType(resources.GetObject("ScopeLegendView5.InternalData"), Vcl.VclBinaryData)
        DisplayLabel10.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup10.Caption = DisplayLabel10
        LegendGroup10.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.Labels = LegendGroup10
        DisplayLabel11.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup11.Caption = DisplayLabel11
        LegendGroup11.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.MarkerGroups = LegendGroup11
        DisplayViewSize9.Size = CType(100, UInt32)
        ScopeLegendView5.ViewSize = DisplayViewSize9
        DisplayLabel12.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup12.Caption = DisplayLabel12
        LegendGroup12.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView5.Zones = LegendGroup12
        Me.Turb_Response.Legend = ScopeLegendView5
        Me.Turb_Response.Location = New System.Drawing.Point(26, 304)
        Me.Turb_Response.Name = "Turb_Response"
        Me.Turb_Response.RefreshInterval = CType(100, UInt32)
        Me.Turb_Response.Size = New System.Drawing.Size(908, 299)
        Me.Turb_Response.SizeLimit = CType(0, UInt32)
        Me.Turb_Response.TabIndex = 5
        Me.Turb_Response.Text = "Turbine_Response"
        DisplayViewBackground14.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayTitle7.Background = DisplayViewBackground14
        DisplayTitle7.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 21, 1)
        DisplayTitle7.InternalData = CType(resources.GetObject("DisplayTitle7.InternalData"), Vcl.VclBinaryData)
        DisplayTitle7.Text = "Turbine Throttle Response"
        DisplayViewSize10.Size = CType(100, UInt32)
        DisplayTitle7.ViewSize = DisplayViewSize10
        Me.Turb_Response.Title = DisplayTitle7
        DisplayToolBar7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBarButton4.Image = DisplayToolBarButtonImage4
        DisplayToolBarButtons7.Copy = DisplayToolBarButton4
        DisplayToolBarButton5.Image = DisplayToolBarButtonImage5
        DisplayToolBarButtons7.Hold = DisplayToolBarButton5
        DisplayToolBarButton6.Image = DisplayToolBarButtonImage6
        DisplayToolBarButtons7.PanMode = DisplayToolBarButton6
        DisplayToolBarButton7.Image = DisplayToolBarButtonImage7
        DisplayToolBarButtons7.Print = DisplayToolBarButton7
        DisplayToolBarButton8.Image = DisplayToolBarButtonImage8
        DisplayToolBarButtons7.Run = DisplayToolBarButton8
        DisplayToolBarButton9.Image = DisplayToolBarButtonImage9
        DisplayToolBarButtons7.Save = DisplayToolBarButton9
        DisplayToolBarButton10.Image = DisplayToolBarButtonImage10
        DisplayToolBarButtons7.Setup = DisplayToolBarButton10
        DisplayToolBarButtons7.Size = ToolBarButtonSize7
        DisplayToolBarButton11.Image = DisplayToolBarButtonImage11
        DisplayToolBarButtons7.XYZoomOn = DisplayToolBarButton11
        DisplayToolBarButton12.Image = DisplayToolBarButtonImage12
        DisplayToolBarButtons7.ZoomIn = DisplayToolBarButton12
        DisplayToolBarButton13.Image = DisplayToolBarButtonImage13
        DisplayToolBarButtons7.ZoomMode = DisplayToolBarButton13
        DisplayToolBarButton14.Image = DisplayToolBarButtonImage14
        DisplayToolBarButtons7.ZoomNext = DisplayToolBarButton14
        DisplayToolBarButton15.Image = DisplayToolBarButtonImage15
        DisplayToolBarButtons7.ZoomOff = DisplayToolBarButton15
        DisplayToolBarButton16.Image = DisplayToolBarButtonImage16
        DisplayToolBarButtons7.ZoomOut = DisplayToolBarButton16
        DisplayToolBarButton17.Image = DisplayToolBarButtonImage17
        DisplayToolBarButtons7.ZoomPrevious = DisplayToolBarButton17
        DisplayToolBar7.Buttons = DisplayToolBarButtons7
        DisplayToolBar7.Cursor = System.Windows.Forms.Cursors.Default
        DisplayToolBar7.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar7.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar7.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar7.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar7.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar7.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ToolBarPosition7.InternalData = CType(resources.GetObject("ToolBarPosition7.InternalData"), Vcl.VclBinaryData)
        DisplayToolBar7.Position = ToolBarPosition7
        Me.Turb_Response.ToolBar = DisplayToolBar7
        DisplayTrails3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DisplayTrails3.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        DisplayTrails3.Width = CType(1, UInt32)
        Me.Turb_Response.Trails = DisplayTrails3
        DisplayTitleLabel5.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        DisplayTitleLabel5.Text = "Sec"
        ScopeXAxis5.AxisLabel = DisplayTitleLabel5
        DisplayViewBackground15.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeXAxis5.Background = DisplayViewBackground15
        ViewButtonSettings5.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings5.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings5.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings5.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings5.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeXAxis5.Button = ViewButtonSettings5
        ScopeXAxis5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ScopeXAxis5.CursorSettings = DisplayAxisCursorSettings5
        VclPen27.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen27.InternalData = CType(resources.GetObject("VclPen27.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings11.Pen = VclPen27
        DisplayGridDirectionalLinesSettings5.Lines = DisplayGridLineSettings11
        VclPen28.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        VclPen28.InternalData = CType(resources.GetObject("VclPen28.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings12.Pen = VclPen28
        DisplayGridDirectionalLinesSettings5.ZeroLine = DisplayGridLineSettings12
        ScopeXAxis5.DataView = DisplayGridDirectionalLinesSettings5
        ScopeXAxis5.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        AxisFormat5.Precision = 3
        ScopeXAxis5.Format = AxisFormat5
        ScopeXAxis5.InternalData = CType(resources.GetObject("ScopeXAxis5.InternalData"), Vcl.VclBinaryData)
        TicksStart5.StartFrom = 0.0R
        MajorTicks5.StartFrom = TicksStart5
        MajorTicks5.Step = 10.0R
        ScopeXAxis5.MajorTicks = MajorTicks5
        MaxAxisValue5.DataValue = 1024.0R
        DisplayOptionalValue9.Enabled = False
        DisplayOptionalValue9.Value = 1000.0R
        DisplayValueRange5.High = DisplayOptionalValue9
        DisplayOptionalValue10.Enabled = False
        DisplayOptionalValue10.Value = -1000.0R
        DisplayValueRange5.Low = DisplayOptionalValue10
        MaxAxisValue5.Range = DisplayValueRange5
        BasicAxisValue5.Value = 1024.0R
        MaxAxisValue5.Tick = BasicAxisValue5
        MaxAxisValue5.Value = 1024.0R
        ScopeXAxis5.Max = MaxAxisValue5
        ScopeMaxSample5.Value = CType(1024, UInt32)
        ScopeXAxis5.MaxSample = ScopeMaxSample5
        AxisValue5.DataValue = 0.0R
        DisplayOptionalValue11.Enabled = False
        DisplayOptionalValue11.Value = 1000.0R
        DisplayValueRange6.High = DisplayOptionalValue11
        DisplayOptionalValue12.Enabled = False
        DisplayOptionalValue12.Value = -1000.0R
        DisplayValueRange6.Low = DisplayOptionalValue12
        AxisValue5.Range = DisplayValueRange6
        BasicAxisValue6.Value = 0.0R
        AxisValue5.Tick = BasicAxisValue6
        AxisValue5.Value = 0.0R
        ScopeXAxis5.Min = AxisValue5
        ScopeXAxis5.MinorTicks = MinorTicks5
        AxisToolBar5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBarButtons5.Size = ToolBarButtonSize8
        DisplayToolBarButton18.Image = DisplayToolBarButtonImage18
        AxisToolBarButtons5.ZoomIn = DisplayToolBarButton18
        DisplayToolBarButton19.Image = DisplayToolBarButtonImage19
        AxisToolBarButtons5.ZoomOff = DisplayToolBarButton19
        DisplayToolBarButton20.Image = DisplayToolBarButtonImage20
        AxisToolBarButtons5.ZoomOneDir = DisplayToolBarButton20
        DisplayToolBarButton21.Image = DisplayToolBarButtonImage21
        AxisToolBarButtons5.ZoomOut = DisplayToolBarButton21
        AxisToolBar5.Buttons = AxisToolBarButtons5
        AxisToolBar5.Cursor = System.Windows.Forms.Cursors.Default
        AxisToolBar5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeXAxis5.ToolBar = AxisToolBar5
        ScopeXAxis5.TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeXAxis5.UnitScale = ScopeXAxisUnitScale5
        DisplayViewSize11.Size = CType(100, UInt32)
        ScopeXAxis5.ViewSize = DisplayViewSize11
        DisplayOptionalValue13.Enabled = False
        DisplayOptionalValue13.Value = 100000000.0R
        DisplayValueRange7.High = DisplayOptionalValue13
        DisplayOptionalValue14.Enabled = True
        DisplayOptionalValue14.Value = 1.0000000000000001E-07R
        DisplayValueRange7.Low = DisplayOptionalValue14
        DisplayAxisZoom5.Range = DisplayValueRange7
        ScopeXAxis5.Zooming = DisplayAxisZoom5
        ScopeXAxis5.ZoomPin = StatePin9
        Me.Turb_Response.XAxis = ScopeXAxis5
        Me.Turb_Response.XInputPins = PinList10
    End Sub

End Class
