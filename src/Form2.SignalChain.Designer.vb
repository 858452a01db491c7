Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim SourcePin1 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin7 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim PinList13 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Dim SinkPin8 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim PinList14 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Dim SourcePin2 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin9 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin3 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SourcePin4 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading1 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue1 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SourcePin5 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin10 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin6 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SourcePin7 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading2 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue2 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim WaterfallDataView1 As Mitov.PlotLab.WaterfallDataView = New Mitov.PlotLab.WaterfallDataView()
        Dim DisplayHighlighting1 As Mitov.PlotLab.DisplayHighlighting = New Mitov.PlotLab.DisplayHighlighting()
        Dim DisplayItemHighlighting1 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting2 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting3 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting4 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting5 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim ChannelMouseHitPoint1 As Mitov.PlotLab.ChannelMouseHitPoint = New Mitov.PlotLab.ChannelMouseHitPoint()
        Dim OptionalLabel2 As Mitov.BasicLab.OptionalLabel = New Mitov.BasicLab.OptionalLabel()
        Dim DisplayItemHighlighting6 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim SinkPin11 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim WaterfallLegendView1 As Mitov.PlotLab.WaterfallLegendView = New Mitov.PlotLab.WaterfallLegendView()
        Dim DisplayViewBackground1 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim LegendViewButtonSettings1 As Mitov.PlotLab.LegendViewButtonSettings = New Mitov.PlotLab.LegendViewButtonSettings()
        Dim LegendGroup1 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel1 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup2 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel2 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup3 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel3 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup4 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel4 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup5 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel5 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayViewSize1 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim LegendGroup6 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel6 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim WaterfallDisplayLevelView1 As Mitov.PlotLab.WaterfallDisplayLevelView = New Mitov.PlotLab.WaterfallDisplayLevelView()
        Dim LevelAxis1 As Mitov.PlotLab.LevelAxis = New Mitov.PlotLab.LevelAxis()
        Dim DisplayViewBackground2 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings1 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim LevelDisplayLabel1 As Mitov.PlotLab.LevelDisplayLabel = New Mitov.PlotLab.LevelDisplayLabel()
        Dim MajorTicks1 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart1 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MinorTicks1 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim DisplayViewSize2 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim ElementOffsets1 As Mitov.BasicLab.ElementOffsets = New Mitov.BasicLab.ElementOffsets()
        Dim ElementOffsetSize1 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementOffsetSize2 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim Element2DSize1 As Mitov.BasicLab.Element2DSize = New Mitov.BasicLab.Element2DSize()
        Dim ElementSize1 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize2 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim DisplayTitle1 As Mitov.PlotLab.DisplayTitle = New Mitov.PlotLab.DisplayTitle()
        Dim DisplayViewBackground3 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayViewSize3 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayToolBar1 As Mitov.PlotLab.DisplayToolBar = New Mitov.PlotLab.DisplayToolBar()
        Dim DisplayToolBarButtons1 As Mitov.PlotLab.DisplayToolBarButtons = New Mitov.PlotLab.DisplayToolBarButtons()
        Dim DisplayToolBarButton1 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage1 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton2 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage2 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton3 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage3 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton4 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage4 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton5 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage5 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton6 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage6 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton7 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage7 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ToolBarButtonSize1 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton8 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage8 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton9 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage9 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton10 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage10 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton11 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage11 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton12 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage12 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton13 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage13 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton14 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage14 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ToolBarPosition1 As Mitov.PlotLab.ToolBarPosition = New Mitov.PlotLab.ToolBarPosition()
        Dim DisplayTrails1 As Mitov.PlotLab.DisplayTrails = New Mitov.PlotLab.DisplayTrails()
        Dim WaterfallXAxis1 As Mitov.PlotLab.WaterfallXAxis = New Mitov.PlotLab.WaterfallXAxis()
        Dim DisplayTitleLabel1 As Mitov.PlotLab.DisplayTitleLabel = New Mitov.PlotLab.DisplayTitleLabel()
        Dim DisplayViewBackground4 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings2 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim AxisFormat1 As Mitov.PlotLab.AxisFormat = New Mitov.PlotLab.AxisFormat()
        Dim MajorTicks2 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart2 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MaxAxisValue1 As Mitov.PlotLab.MaxAxisValue = New Mitov.PlotLab.MaxAxisValue()
        Dim DisplayValueRange1 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue1 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue2 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue1 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim AxisValue1 As Mitov.PlotLab.AxisValue = New Mitov.PlotLab.AxisValue()
        Dim DisplayValueRange2 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue3 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue4 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue2 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim MinorTicks2 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim AxisToolBar1 As Mitov.PlotLab.AxisToolBar = New Mitov.PlotLab.AxisToolBar()
        Dim AxisToolBarButtons1 As Mitov.PlotLab.AxisToolBarButtons = New Mitov.PlotLab.AxisToolBarButtons()
        Dim ToolBarButtonSize2 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton15 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage15 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton16 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage16 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton17 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage17 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton18 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage18 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayViewSize4 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayAxisZoom1 As Mitov.PlotLab.DisplayAxisZoom = New Mitov.PlotLab.DisplayAxisZoom()
        Dim DisplayValueRange3 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue5 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue6 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim StatePin1 As OpenWire.Proxy.StatePin = New OpenWire.Proxy.StatePin()
        Dim WaterfallYAxis1 As Mitov.PlotLab.WaterfallYAxis = New Mitov.PlotLab.WaterfallYAxis()
        Dim DisplayTitleLabel2 As Mitov.PlotLab.DisplayTitleLabel = New Mitov.PlotLab.DisplayTitleLabel()
        Dim DisplayViewBackground5 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings3 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim AxisFormat2 As Mitov.PlotLab.AxisFormat = New Mitov.PlotLab.AxisFormat()
        Dim MajorTicks3 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart3 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MaxAxisValue2 As Mitov.PlotLab.MaxAxisValue = New Mitov.PlotLab.MaxAxisValue()
        Dim DisplayValueRange4 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue7 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue8 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue3 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim AxisValue2 As Mitov.PlotLab.AxisValue = New Mitov.PlotLab.AxisValue()
        Dim DisplayValueRange5 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue9 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue10 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue4 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim MinorTicks3 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim AxisToolBar2 As Mitov.PlotLab.AxisToolBar = New Mitov.PlotLab.AxisToolBar()
        Dim AxisToolBarButtons2 As Mitov.PlotLab.AxisToolBarButtons = New Mitov.PlotLab.AxisToolBarButtons()
        Dim ToolBarButtonSize3 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton19 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage19 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton20 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage20 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton21 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage21 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton22 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage22 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayViewSize5 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayAxisZoom2 As Mitov.PlotLab.DisplayAxisZoom = New Mitov.PlotLab.DisplayAxisZoom()
        Dim DisplayValueRange6 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue11 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue12 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim StatePin2 As OpenWire.Proxy.StatePin = New OpenWire.Proxy.StatePin()
        Dim DisplayZoom1 As Mitov.PlotLab.DisplayZoom = New Mitov.PlotLab.DisplayZoom()
        Dim SinkPin12 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin8 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading3 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue3 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SinkPin13 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin9 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading4 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue4 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SinkPin14 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin10 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading5 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue5 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SinkPin15 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin11 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading6 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue6 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SinkPin16 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin12 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading7 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue7 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SinkPin17 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin13 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin18 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin14 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim Threading8 As Mitov.BasicLab.Threading = New Mitov.BasicLab.Threading()
        Dim ThreadingQueue8 As Mitov.BasicLab.ThreadingQueue = New Mitov.BasicLab.ThreadingQueue()
        Dim SinkPin19 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin15 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin20 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin16 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin21 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim SourcePin17 As OpenWire.Proxy.SourcePin = New OpenWire.Proxy.SourcePin()
        Dim SinkPin22 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        '
        'SourcePin1
        '
        CType(SourcePin1, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin1.ConnectionData"), OpenWire.PinConnections)
        '
        'AudioIn1
        '
        Me.AudioIn1.OutputPin = SourcePin1
        Me.AudioIn1.PumpPriority = CType(0UI, UInteger)
        '
        'SinkPin7
        '
        CType(SinkPin7, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin7.ConnectionData"), OpenWire.PinConnections)
        Me.AudioToReal1.InputPin = SinkPin7
        '
        'PinList13
        '
        CType(PinList13, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("PinList13.ConnectionData"), OpenWire.PinConnections)
        Me.AudioToReal1.OutputPins = PinList13
        '
        'SinkPin8
        '
        CType(SinkPin8, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin8.ConnectionData"), OpenWire.PinConnections)
        Me.AudioToReal2.InputPin = SinkPin8
        '
        'PinList14
        '
        CType(PinList14, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("PinList14.ConnectionData"), OpenWire.PinConnections)
        Me.AudioToReal2.OutputPins = PinList14
        '
        'SourcePin2
        '
        Me.Fourier1.Alpha = 1.0R
        Me.Fourier1.FrequencyOutputPin = SourcePin2
        CType(SinkPin9, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin9.ConnectionData"), OpenWire.PinConnections)
        Me.Fourier1.InputPin = SinkPin9
        Me.Fourier1.NumberTerms = CType(4UI, UInteger)
        Me.Fourier1.Order = 14
        '
        'SourcePin3
        '
        CType(SourcePin3, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin3.ConnectionData"), OpenWire.PinConnections)
        Me.Fourier1.OutputPin = SourcePin3
        Me.Fourier1.SamplingWindowStep = CType(0UI, UInteger)
        '
        'SourcePin4
        '
        CType(SourcePin4, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin4.ConnectionData"), OpenWire.PinConnections)
        Me.Fourier1.SpectrumOutputPin = SourcePin4
        '
        'ThreadingQueue1
        '
        ThreadingQueue1.Size = CType(15UI, UInteger)
        '
        'Threading1
        '
        Threading1.Queue = ThreadingQueue1
        Me.Fourier1.Threading = Threading1
        '
        'SourcePin5
        '
        Me.Fourier2.Alpha = 1.0R
        Me.Fourier2.FrequencyOutputPin = SourcePin5
        CType(SinkPin10, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin10.ConnectionData"), OpenWire.PinConnections)
        Me.Fourier2.InputPin = SinkPin10
        Me.Fourier2.NumberTerms = CType(4UI, UInteger)
        Me.Fourier2.Order = 14
        '
        'SourcePin6
        '
        CType(SourcePin6, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin6.ConnectionData"), OpenWire.PinConnections)
        Me.Fourier2.OutputPin = SourcePin6
        Me.Fourier2.SamplingWindowStep = CType(0UI, UInteger)
        '
        'SourcePin7
        '
        CType(SourcePin7, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin7.ConnectionData"), OpenWire.PinConnections)
        Me.Fourier2.SpectrumOutputPin = SourcePin7
        '
        'ThreadingQueue2
        '
        ThreadingQueue2.Size = CType(15UI, UInteger)
        '
        'Threading2
        '
        Threading2.Queue = ThreadingQueue2
        Me.Fourier2.Threading = Threading2
        '
        'ExternalWaterfallElement1
        '
        Me.ExternalWaterfallElement1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExternalWaterfallElement1.DataView = WaterfallDataView1
        DisplayItemHighlighting1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayHighlighting1.CursorLinks = DisplayItemHighlighting1
        DisplayItemHighlighting2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayHighlighting1.Cursors = DisplayItemHighlighting2
        DisplayItemHighlighting3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayHighlighting1.Ellipses = DisplayItemHighlighting3
        DisplayItemHighlighting4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayHighlighting1.Labels = DisplayItemHighlighting4
        DisplayItemHighlighting5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayHighlighting1.Markers = DisplayItemHighlighting5
        ChannelMouseHitPoint1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        OptionalLabel2.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        ChannelMouseHitPoint1.PointLabel = OptionalLabel2
        DisplayHighlighting1.MouseHitPoint = ChannelMouseHitPoint1
        DisplayItemHighlighting6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayHighlighting1.Zones = DisplayItemHighlighting6
        Me.ExternalWaterfallElement1.Highlighting = DisplayHighlighting1
        '
        'SinkPin11
        '
        Me.ExternalWaterfallElement1.InputPin = SinkPin11
        DisplayViewBackground1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallLegendView1.Background = DisplayViewBackground1
        LegendViewButtonSettings1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.Cursor = System.Windows.Forms.Cursors.Default
        LegendViewButtonSettings1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallLegendView1.Buttons = LegendViewButtonSettings1
        DisplayLabel1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup1.Caption = DisplayLabel1
        LegendGroup1.Cursor = System.Windows.Forms.Cursors.Default
        WaterfallLegendView1.CursorLinks = LegendGroup1
        DisplayLabel2.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup2.Caption = DisplayLabel2
        LegendGroup2.Cursor = System.Windows.Forms.Cursors.Default
        WaterfallLegendView1.Cursors = LegendGroup2
        DisplayLabel3.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup3.Caption = DisplayLabel3
        LegendGroup3.Cursor = System.Windows.Forms.Cursors.Default
        WaterfallLegendView1.Ellipses = LegendGroup3
        WaterfallLegendView1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        WaterfallLegendView1.InternalData = CType(resources.GetObject("WaterfallLegendView3.InternalData"), Vcl.VclBinaryData)
        DisplayLabel4.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup4.Caption = DisplayLabel4
        LegendGroup4.Cursor = System.Windows.Forms.Cursors.Default
        WaterfallLegendView1.Labels = LegendGroup4
        DisplayLabel5.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup5.Caption = DisplayLabel5
        LegendGroup5.Cursor = System.Windows.Forms.Cursors.Default
        WaterfallLegendView1.MarkerGroups = LegendGroup5
        DisplayViewSize1.Size = CType(100UI, UInteger)
        WaterfallLegendView1.ViewSize = DisplayViewSize1
        DisplayLabel6.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        LegendGroup6.Caption = DisplayLabel6
        LegendGroup6.Cursor = System.Windows.Forms.Cursors.Default
        WaterfallLegendView1.Zones = LegendGroup6
        Me.ExternalWaterfallElement1.Legend = WaterfallLegendView1
        LevelAxis1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LevelAxis1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        LevelAxis1.Max = 1000.0R
        LevelAxis1.Min = 0.0R
        WaterfallDisplayLevelView1.Axis = LevelAxis1
        DisplayViewBackground2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallDisplayLevelView1.Background = DisplayViewBackground2
        ViewButtonSettings1.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings1.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings1.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings1.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings1.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallDisplayLevelView1.Button = ViewButtonSettings1
        WaterfallDisplayLevelView1.InternalData = CType(resources.GetObject("WaterfallDisplayLevelView3.InternalData"), Vcl.VclBinaryData)
        LevelDisplayLabel1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        WaterfallDisplayLevelView1.LevelLabel = LevelDisplayLabel1
        TicksStart1.StartFrom = 0.0R
        MajorTicks1.StartFrom = TicksStart1
        MajorTicks1.Step = 10.0R
        WaterfallDisplayLevelView1.MajorTicks = MajorTicks1
        WaterfallDisplayLevelView1.MinorTicks = MinorTicks1
        WaterfallDisplayLevelView1.TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayViewSize2.Size = CType(100UI, UInteger)
        WaterfallDisplayLevelView1.ViewSize = DisplayViewSize2
        Me.ExternalWaterfallElement1.Levels = WaterfallDisplayLevelView1
        Me.ExternalWaterfallElement1.Location = New System.Drawing.Point(0, 0)
        Me.ExternalWaterfallElement1.Name = "ExternalWaterfallElement1"
        ElementOffsetSize1.Value = 0.0!
        ElementOffsets1.X = ElementOffsetSize1
        ElementOffsetSize2.Value = 0.5!
        ElementOffsets1.Y = ElementOffsetSize2
        Me.ExternalWaterfallElement1.Position = ElementOffsets1
        Me.ExternalWaterfallElement1.RefreshInterval = CType(100UI, UInteger)
        ElementSize1.Value = 0.3!
        Element2DSize1.Height = ElementSize1
        ElementSize2.Value = 0.6!
        Element2DSize1.Width = ElementSize2
        Me.ExternalWaterfallElement1.Size = Element2DSize1
        Me.ExternalWaterfallElement1.TabIndex = 0
        Me.ExternalWaterfallElement1.Text = "ExternalWaterfallElement1"
        DisplayViewBackground3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayTitle1.Background = DisplayViewBackground3
        DisplayTitle1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 21, 1)
        DisplayTitle1.InternalData = CType(resources.GetObject("DisplayTitle9.InternalData"), Vcl.VclBinaryData)
        DisplayTitle1.Text = "Waterfall"
        DisplayViewSize3.Size = CType(100UI, UInteger)
        DisplayTitle1.ViewSize = DisplayViewSize3
        Me.ExternalWaterfallElement1.Title = DisplayTitle1
        DisplayToolBar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBarButton1.Image = DisplayToolBarButtonImage1
        DisplayToolBarButtons1.Copy = DisplayToolBarButton1
        DisplayToolBarButton2.Image = DisplayToolBarButtonImage2
        DisplayToolBarButtons1.Hold = DisplayToolBarButton2
        DisplayToolBarButton3.Image = DisplayToolBarButtonImage3
        DisplayToolBarButtons1.PanMode = DisplayToolBarButton3
        DisplayToolBarButton4.Image = DisplayToolBarButtonImage4
        DisplayToolBarButtons1.Print = DisplayToolBarButton4
        DisplayToolBarButton5.Image = DisplayToolBarButtonImage5
        DisplayToolBarButtons1.Run = DisplayToolBarButton5
        DisplayToolBarButton6.Image = DisplayToolBarButtonImage6
        DisplayToolBarButtons1.Save = DisplayToolBarButton6
        DisplayToolBarButton7.Image = DisplayToolBarButtonImage7
        DisplayToolBarButtons1.Setup = DisplayToolBarButton7
        DisplayToolBarButtons1.Size = ToolBarButtonSize1
        DisplayToolBarButton8.Image = DisplayToolBarButtonImage8
        DisplayToolBarButtons1.XYZoomOn = DisplayToolBarButton8
        DisplayToolBarButton9.Image = DisplayToolBarButtonImage9
        DisplayToolBarButtons1.ZoomIn = DisplayToolBarButton9
        DisplayToolBarButton10.Image = DisplayToolBarButtonImage10
        DisplayToolBarButtons1.ZoomMode = DisplayToolBarButton10
        DisplayToolBarButton11.Image = DisplayToolBarButtonImage11
        DisplayToolBarButtons1.ZoomNext = DisplayToolBarButton11
        DisplayToolBarButton12.Image = DisplayToolBarButtonImage12
        DisplayToolBarButtons1.ZoomOff = DisplayToolBarButton12
        DisplayToolBarButton13.Image = DisplayToolBarButtonImage13
        DisplayToolBarButtons1.ZoomOut = DisplayToolBarButton13
        DisplayToolBarButton14.Image = DisplayToolBarButtonImage14
        DisplayToolBarButtons1.ZoomPrevious = DisplayToolBarButton14
        DisplayToolBar1.Buttons = DisplayToolBarButtons1
        DisplayToolBar1.Cursor = System.Windows.Forms.Cursors.Default
        DisplayToolBar1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar1.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar1.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar1.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar1.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar1.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ToolBarPosition1.InternalData = CType(resources.GetObject("ToolBarPosition9.InternalData"), Vcl.VclBinaryData)
        DisplayToolBar1.Position = ToolBarPosition1
        Me.ExternalWaterfallElement1.ToolBar = DisplayToolBar1
        DisplayTrails1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DisplayTrails1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        DisplayTrails1.Width = CType(1UI, UInteger)
        Me.ExternalWaterfallElement1.Trails = DisplayTrails1
        DisplayTitleLabel1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        WaterfallXAxis1.AxisLabel = DisplayTitleLabel1
        DisplayViewBackground4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallXAxis1.Background = DisplayViewBackground4
        ViewButtonSettings2.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings2.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings2.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings2.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings2.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallXAxis1.Button = ViewButtonSettings2
        WaterfallXAxis1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        WaterfallXAxis1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        AxisFormat1.Precision = 0
        WaterfallXAxis1.Format = AxisFormat1
        WaterfallXAxis1.InternalData = CType(resources.GetObject("WaterfallXAxis3.InternalData"), Vcl.VclBinaryData)
        TicksStart2.StartFrom = 0.0R
        MajorTicks2.StartFrom = TicksStart2
        MajorTicks2.Step = 10.0R
        WaterfallXAxis1.MajorTicks = MajorTicks2
        MaxAxisValue1.DataValue = 1024.0R
        DisplayOptionalValue1.Enabled = False
        DisplayOptionalValue1.Value = 1000.0R
        DisplayValueRange1.High = DisplayOptionalValue1
        DisplayOptionalValue2.Enabled = False
        DisplayOptionalValue2.Value = -1000.0R
        DisplayValueRange1.Low = DisplayOptionalValue2
        MaxAxisValue1.Range = DisplayValueRange1
        BasicAxisValue1.Value = 1024.0R
        MaxAxisValue1.Tick = BasicAxisValue1
        MaxAxisValue1.Value = 1024.0R
        WaterfallXAxis1.Max = MaxAxisValue1
        AxisValue1.DataValue = 0.0R
        DisplayOptionalValue3.Enabled = False
        DisplayOptionalValue3.Value = 1000.0R
        DisplayValueRange2.High = DisplayOptionalValue3
        DisplayOptionalValue4.Enabled = False
        DisplayOptionalValue4.Value = -1000.0R
        DisplayValueRange2.Low = DisplayOptionalValue4
        AxisValue1.Range = DisplayValueRange2
        BasicAxisValue2.Value = 0.0R
        AxisValue1.Tick = BasicAxisValue2
        AxisValue1.Value = 0.0R
        WaterfallXAxis1.Min = AxisValue1
        WaterfallXAxis1.MinorTicks = MinorTicks2
        AxisToolBar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBarButtons1.Size = ToolBarButtonSize2
        DisplayToolBarButton15.Image = DisplayToolBarButtonImage15
        AxisToolBarButtons1.ZoomIn = DisplayToolBarButton15
        DisplayToolBarButton16.Image = DisplayToolBarButtonImage16
        AxisToolBarButtons1.ZoomOff = DisplayToolBarButton16
        DisplayToolBarButton17.Image = DisplayToolBarButtonImage17
        AxisToolBarButtons1.ZoomOneDir = DisplayToolBarButton17
        DisplayToolBarButton18.Image = DisplayToolBarButtonImage18
        AxisToolBarButtons1.ZoomOut = DisplayToolBarButton18
        AxisToolBar1.Buttons = AxisToolBarButtons1
        AxisToolBar1.Cursor = System.Windows.Forms.Cursors.Default
        AxisToolBar1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar1.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar1.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar1.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar1.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar1.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallXAxis1.ToolBar = AxisToolBar1
        WaterfallXAxis1.TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayViewSize4.Size = CType(100UI, UInteger)
        WaterfallXAxis1.ViewSize = DisplayViewSize4
        DisplayOptionalValue5.Enabled = False
        DisplayOptionalValue5.Value = 100000000.0R
        DisplayValueRange3.High = DisplayOptionalValue5
        DisplayOptionalValue6.Enabled = True
        DisplayOptionalValue6.Value = 1.0E-07R
        DisplayValueRange3.Low = DisplayOptionalValue6
        DisplayAxisZoom1.Range = DisplayValueRange3
        WaterfallXAxis1.Zooming = DisplayAxisZoom1
        WaterfallXAxis1.ZoomPin = StatePin1
        Me.ExternalWaterfallElement1.XAxis = WaterfallXAxis1
        DisplayTitleLabel2.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, 1)
        WaterfallYAxis1.AxisLabel = DisplayTitleLabel2
        DisplayViewBackground5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallYAxis1.Background = DisplayViewBackground5
        ViewButtonSettings3.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings3.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings3.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings3.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings3.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallYAxis1.Button = ViewButtonSettings3
        WaterfallYAxis1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        WaterfallYAxis1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, 0)
        AxisFormat2.Precision = 3
        WaterfallYAxis1.Format = AxisFormat2
        WaterfallYAxis1.InternalData = CType(resources.GetObject("WaterfallYAxis3.InternalData"), Vcl.VclBinaryData)
        TicksStart3.StartFrom = 0.0R
        MajorTicks3.StartFrom = TicksStart3
        MajorTicks3.Step = 10.0R
        WaterfallYAxis1.MajorTicks = MajorTicks3
        MaxAxisValue2.DataValue = 1000.0R
        DisplayOptionalValue7.Enabled = False
        DisplayOptionalValue7.Value = 1000.0R
        DisplayValueRange4.High = DisplayOptionalValue7
        DisplayOptionalValue8.Enabled = False
        DisplayOptionalValue8.Value = -1000.0R
        DisplayValueRange4.Low = DisplayOptionalValue8
        MaxAxisValue2.Range = DisplayValueRange4
        BasicAxisValue3.Value = 500.0R
        MaxAxisValue2.Tick = BasicAxisValue3
        MaxAxisValue2.Value = 1000.0R
        WaterfallYAxis1.Max = MaxAxisValue2
        AxisValue2.DataValue = -1000.0R
        DisplayOptionalValue9.Enabled = False
        DisplayOptionalValue9.Value = 1000.0R
        DisplayValueRange5.High = DisplayOptionalValue9
        DisplayOptionalValue10.Enabled = False
        DisplayOptionalValue10.Value = -1000.0R
        DisplayValueRange5.Low = DisplayOptionalValue10
        AxisValue2.Range = DisplayValueRange5
        BasicAxisValue4.Value = 0.0R
        AxisValue2.Tick = BasicAxisValue4
        AxisValue2.Value = -1000.0R
        WaterfallYAxis1.Min = AxisValue2
        WaterfallYAxis1.MinorTicks = MinorTicks3
        AxisToolBar2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBarButtons2.Size = ToolBarButtonSize3
        DisplayToolBarButton19.Image = DisplayToolBarButtonImage19
        AxisToolBarButtons2.ZoomIn = DisplayToolBarButton19
        DisplayToolBarButton20.Image = DisplayToolBarButtonImage20
        AxisToolBarButtons2.ZoomOff = DisplayToolBarButton20
        DisplayToolBarButton21.Image = DisplayToolBarButtonImage21
        AxisToolBarButtons2.ZoomOneDir = DisplayToolBarButton21
        DisplayToolBarButton22.Image = DisplayToolBarButtonImage22
        AxisToolBarButtons2.ZoomOut = DisplayToolBarButton22
        AxisToolBar2.Buttons = AxisToolBarButtons2
        AxisToolBar2.Cursor = System.Windows.Forms.Cursors.Default
        AxisToolBar2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar2.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar2.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar2.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar2.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar2.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        WaterfallYAxis1.ToolBar = AxisToolBar2
        WaterfallYAxis1.TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayViewSize5.Size = CType(100UI, UInteger)
        WaterfallYAxis1.ViewSize = DisplayViewSize5
        DisplayOptionalValue11.Enabled = False
        DisplayOptionalValue11.Value = 100000000.0R
        DisplayValueRange6.High = DisplayOptionalValue11
        DisplayOptionalValue12.Enabled = True
        DisplayOptionalValue12.Value = 1.0E-07R
        DisplayValueRange6.Low = DisplayOptionalValue12
        DisplayAxisZoom2.Range = DisplayValueRange6
        WaterfallYAxis1.Zooming = DisplayAxisZoom2
        WaterfallYAxis1.ZoomPin = StatePin2
        Me.ExternalWaterfallElement1.YAxis = WaterfallYAxis1
        DisplayZoom1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ExternalWaterfallElement1.Zooming = DisplayZoom1
        '
        'SinkPin12
        '
        CType(SinkPin12, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin12.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst1.InputPin = SinkPin12
        Me.ApplyRealConst1.InternalData = CType(resources.GetObject("ApplyRealConst1.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin8
        '
        CType(SourcePin8, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin8.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst1.OutputPin = SourcePin8
        '
        'ThreadingQueue3
        '
        ThreadingQueue3.Size = CType(15UI, UInteger)
        '
        'Threading3
        '
        Threading3.Queue = ThreadingQueue3
        Me.ApplyRealConst1.Threading = Threading3
        Me.ApplyRealConst1.Value = 1.0R
        '
        'SinkPin13
        '
        CType(SinkPin13, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin13.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst2.InputPin = SinkPin13
        Me.ApplyRealConst2.InternalData = CType(resources.GetObject("ApplyRealConst2.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin9
        '
        CType(SourcePin9, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin9.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst2.OutputPin = SourcePin9
        '
        'ThreadingQueue4
        '
        ThreadingQueue4.Size = CType(15UI, UInteger)
        '
        'Threading4
        '
        Threading4.Queue = ThreadingQueue4
        Me.ApplyRealConst2.Threading = Threading4
        Me.ApplyRealConst2.Value = 1.0R
        '
        'RPM
        '
        Me.RPM.Location = New System.Drawing.Point(1003, 193)
        Me.RPM.Name = "RPM"
        Me.RPM.Size = New System.Drawing.Size(100, 20)
        Me.RPM.TabIndex = 44
        Me.RPM.Text = "45000"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(1001, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 13)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Enter ECU Turbine Speed"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(1109, 196)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "RPM"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(1109, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Hz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(1109, 283)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Deg. C"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(1001, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Enter ECU Turbine EGT"
        '
        'EGT
        '
        Me.EGT.Location = New System.Drawing.Point(1003, 280)
        Me.EGT.Name = "EGT"
        Me.EGT.Size = New System.Drawing.Size(100, 20)
        Me.EGT.TabIndex = 49
        '
        'TestDate
        '
        Me.TestDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestDate.Location = New System.Drawing.Point(1003, 36)
        Me.TestDate.Name = "TestDate"
        Me.TestDate.Size = New System.Drawing.Size(137, 20)
        Me.TestDate.TabIndex = 52
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(1001, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Test Date/Time"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(1001, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 13)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Enter Turbine Name"
        '
        'TurbineName
        '
        Me.TurbineName.Location = New System.Drawing.Point(1003, 83)
        Me.TurbineName.Name = "TurbineName"
        Me.TurbineName.Size = New System.Drawing.Size(100, 20)
        Me.TurbineName.TabIndex = 54
        '
        'SinkPin14
        '
        CType(SinkPin14, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin14.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst5.InputPin = SinkPin14
        Me.ApplyRealConst5.InternalData = CType(resources.GetObject("ApplyRealConst5.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin10
        '
        CType(SourcePin10, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin10.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst5.OutputPin = SourcePin10
        '
        'ThreadingQueue5
        '
        ThreadingQueue5.Size = CType(15UI, UInteger)
        '
        'Threading5
        '
        Threading5.Queue = ThreadingQueue5
        Me.ApplyRealConst5.Threading = Threading5
        Me.ApplyRealConst5.Value = 0.0R
        '
        'SinkPin15
        '
        CType(SinkPin15, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin15.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst6.InputPin = SinkPin15
        Me.ApplyRealConst6.InternalData = CType(resources.GetObject("ApplyRealConst6.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin11
        '
        CType(SourcePin11, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin11.ConnectionData"), OpenWire.PinConnections)
        Me.ApplyRealConst6.OutputPin = SourcePin11
        '
        'ThreadingQueue6
        '
        ThreadingQueue6.Size = CType(15UI, UInteger)
        '
        'Threading6
        '
        Threading6.Queue = ThreadingQueue6
        Me.ApplyRealConst6.Threading = Threading6
        Me.ApplyRealConst6.Value = 0.0R
        '
        'SinkPin16
        '
        CType(SinkPin16, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin16.ConnectionData"), OpenWire.PinConnections)
        Me.GenericReal1.InputPin = SinkPin16
        Me.GenericReal1.InternalData = CType(resources.GetObject("GenericReal1.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin12
        '
        Me.GenericReal1.OutputPin = SourcePin12
        '
        'ThreadingQueue7
        '
        ThreadingQueue7.Size = CType(15UI, UInteger)
        '
        'Threading7
        '
        Threading7.Queue = ThreadingQueue7
        Me.GenericReal1.Threading = Threading7
        '
        'SinkPin17
        '
        Me.GenericRealValue1.InputPin = SinkPin17
        Me.GenericRealValue1.InternalData = CType(resources.GetObject("GenericRealValue1.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin13
        '
        CType(SourcePin13, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin13.ConnectionData"), OpenWire.PinConnections)
        Me.GenericRealValue1.OutputPin = SourcePin13
        '
        'SinkPin18
        '
        CType(SinkPin18, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin18.ConnectionData"), OpenWire.PinConnections)
        Me.PowerSpectrum1.InputPin = SinkPin18
        Me.PowerSpectrum1.Magnitude = True
        '
        'SourcePin14
        '
        CType(SourcePin14, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin14.ConnectionData"), OpenWire.PinConnections)
        Me.PowerSpectrum1.OutputPin = SourcePin14
        Me.PowerSpectrum1.ProcessHalf = True
        '
        'ThreadingQueue8
        '
        ThreadingQueue8.Size = CType(15UI, UInteger)
        '
        'Threading8
        '
        Threading8.Queue = ThreadingQueue8
        Me.PowerSpectrum1.Threading = Threading8
        Me.AverageValue3.Count = CType(20UI, UInteger)
        '
        'SinkPin19
        '
        CType(SinkPin19, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin19.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue3.InputPin = SinkPin19
        '
        'SourcePin15
        '
        CType(SourcePin15, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin15.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue3.OutputPin = SourcePin15
        '
        'SinkPin20
        '
        Me.GenericRealValue2.InputPin = SinkPin20
        Me.GenericRealValue2.InternalData = CType(resources.GetObject("GenericRealValue2.InternalData"), Vcl.VclBinaryData)
        '
        'SourcePin16
        '
        CType(SourcePin16, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin16.ConnectionData"), OpenWire.PinConnections)
        Me.GenericRealValue2.OutputPin = SourcePin16
        Me.AverageValue4.Count = CType(20UI, UInteger)
        '
        'SinkPin21
        '
        CType(SinkPin21, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin21.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue4.InputPin = SinkPin21
        '
        'SourcePin17
        '
        CType(SourcePin17, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SourcePin17.ConnectionData"), OpenWire.PinConnections)
        Me.AverageValue4.OutputPin = SourcePin17
        '
        'SinkPin22
        '
        CType(SinkPin22, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("SinkPin22.ConnectionData"), OpenWire.PinConnections)
        Me.GenericReal2.InputPin = SinkPin22

    End Sub
End Class
