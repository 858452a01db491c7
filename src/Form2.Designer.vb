Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DecimalPointSegment1 As Mitov.InstrumentLab.DecimalPointSegment = New Mitov.InstrumentLab.DecimalPointSegment()
        Dim DecimalPointOffset1 As Mitov.InstrumentLab.DecimalPointOffset = New Mitov.InstrumentLab.DecimalPointOffset()
        Dim ElementSize1 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize2 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize3 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SegmentGaugeDigits1 As Mitov.InstrumentLab.SegmentGaugeDigits = New Mitov.InstrumentLab.SegmentGaugeDigits()
        Dim SegmentIndents1 As Mitov.InstrumentLab.SegmentIndents = New Mitov.InstrumentLab.SegmentIndents()
        Dim ElementSize4 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize5 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize6 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize7 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SinkPin1 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim ScalePrecision1 As Mitov.InstrumentLab.ScalePrecision = New Mitov.InstrumentLab.ScalePrecision()
        Dim Rotation2 As Mitov.InstrumentLab.Rotation = New Mitov.InstrumentLab.Rotation()
        Dim Segment1 As Mitov.InstrumentLab.Segment = New Mitov.InstrumentLab.Segment()
        Dim ElementSize8 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim InactiveColor1 As Mitov.InstrumentLab.InactiveColor = New Mitov.InstrumentLab.InactiveColor()
        Dim ElementSize9 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegment1 As Mitov.InstrumentLab.SignSegment = New Mitov.InstrumentLab.SignSegment()
        Dim ElementSize10 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegmentOffsets1 As Mitov.InstrumentLab.SignSegmentOffsets = New Mitov.InstrumentLab.SignSegmentOffsets()
        Dim ElementSize11 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementOffsetSize1 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementOffsetSize2 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementSize12 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize13 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim DecimalPointSegment2 As Mitov.InstrumentLab.DecimalPointSegment = New Mitov.InstrumentLab.DecimalPointSegment()
        Dim DecimalPointOffset2 As Mitov.InstrumentLab.DecimalPointOffset = New Mitov.InstrumentLab.DecimalPointOffset()
        Dim ElementSize14 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize15 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize16 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SegmentGaugeDigits2 As Mitov.InstrumentLab.SegmentGaugeDigits = New Mitov.InstrumentLab.SegmentGaugeDigits()
        Dim SegmentIndents2 As Mitov.InstrumentLab.SegmentIndents = New Mitov.InstrumentLab.SegmentIndents()
        Dim ElementSize17 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize18 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize19 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize20 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SinkPin2 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim ScalePrecision2 As Mitov.InstrumentLab.ScalePrecision = New Mitov.InstrumentLab.ScalePrecision()
        Dim Rotation3 As Mitov.InstrumentLab.Rotation = New Mitov.InstrumentLab.Rotation()
        Dim Segment2 As Mitov.InstrumentLab.Segment = New Mitov.InstrumentLab.Segment()
        Dim ElementSize21 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim InactiveColor2 As Mitov.InstrumentLab.InactiveColor = New Mitov.InstrumentLab.InactiveColor()
        Dim ElementSize22 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegment2 As Mitov.InstrumentLab.SignSegment = New Mitov.InstrumentLab.SignSegment()
        Dim ElementSize23 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegmentOffsets2 As Mitov.InstrumentLab.SignSegmentOffsets = New Mitov.InstrumentLab.SignSegmentOffsets()
        Dim ElementSize24 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementOffsetSize3 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementOffsetSize4 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementSize25 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize26 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim DecimalPointSegment3 As Mitov.InstrumentLab.DecimalPointSegment = New Mitov.InstrumentLab.DecimalPointSegment()
        Dim DecimalPointOffset3 As Mitov.InstrumentLab.DecimalPointOffset = New Mitov.InstrumentLab.DecimalPointOffset()
        Dim ElementSize27 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize28 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize29 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SegmentGaugeDigits3 As Mitov.InstrumentLab.SegmentGaugeDigits = New Mitov.InstrumentLab.SegmentGaugeDigits()
        Dim SegmentIndents3 As Mitov.InstrumentLab.SegmentIndents = New Mitov.InstrumentLab.SegmentIndents()
        Dim ElementSize30 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize31 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize32 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize33 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SinkPin3 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim ScalePrecision3 As Mitov.InstrumentLab.ScalePrecision = New Mitov.InstrumentLab.ScalePrecision()
        Dim Rotation4 As Mitov.InstrumentLab.Rotation = New Mitov.InstrumentLab.Rotation()
        Dim Segment3 As Mitov.InstrumentLab.Segment = New Mitov.InstrumentLab.Segment()
        Dim ElementSize34 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim InactiveColor3 As Mitov.InstrumentLab.InactiveColor = New Mitov.InstrumentLab.InactiveColor()
        Dim ElementSize35 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegment3 As Mitov.InstrumentLab.SignSegment = New Mitov.InstrumentLab.SignSegment()
        Dim ElementSize36 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegmentOffsets3 As Mitov.InstrumentLab.SignSegmentOffsets = New Mitov.InstrumentLab.SignSegmentOffsets()
        Dim ElementSize37 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementOffsetSize5 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementOffsetSize6 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementSize38 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize39 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim DecimalPointSegment4 As Mitov.InstrumentLab.DecimalPointSegment = New Mitov.InstrumentLab.DecimalPointSegment()
        Dim DecimalPointOffset4 As Mitov.InstrumentLab.DecimalPointOffset = New Mitov.InstrumentLab.DecimalPointOffset()
        Dim ElementSize40 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize41 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize42 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SegmentGaugeDigits4 As Mitov.InstrumentLab.SegmentGaugeDigits = New Mitov.InstrumentLab.SegmentGaugeDigits()
        Dim SegmentIndents4 As Mitov.InstrumentLab.SegmentIndents = New Mitov.InstrumentLab.SegmentIndents()
        Dim ElementSize43 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize44 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize45 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize46 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SinkPin4 As OpenWire.Proxy.SinkPin = New OpenWire.Proxy.SinkPin()
        Dim ScalePrecision4 As Mitov.InstrumentLab.ScalePrecision = New Mitov.InstrumentLab.ScalePrecision()
        Dim Rotation5 As Mitov.InstrumentLab.Rotation = New Mitov.InstrumentLab.Rotation()
        Dim Segment4 As Mitov.InstrumentLab.Segment = New Mitov.InstrumentLab.Segment()
        Dim ElementSize47 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim InactiveColor4 As Mitov.InstrumentLab.InactiveColor = New Mitov.InstrumentLab.InactiveColor()
        Dim ElementSize48 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegment4 As Mitov.InstrumentLab.SignSegment = New Mitov.InstrumentLab.SignSegment()
        Dim ElementSize49 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim SignSegmentOffsets4 As Mitov.InstrumentLab.SignSegmentOffsets = New Mitov.InstrumentLab.SignSegmentOffsets()
        Dim ElementSize50 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementOffsetSize7 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementOffsetSize8 As Mitov.BasicLab.ElementOffsetSize = New Mitov.BasicLab.ElementOffsetSize()
        Dim ElementSize51 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ElementSize52 As Mitov.BasicLab.ElementSize = New Mitov.BasicLab.ElementSize()
        Dim ScopeChannel1 As Mitov.PlotLab.ScopeChannel = New Mitov.PlotLab.ScopeChannel()
        Dim ScopePoints1 As Mitov.PlotLab.ScopePoints = New Mitov.PlotLab.ScopePoints()
        Dim VclPen1 As Vcl.VclPen = New Vcl.VclPen()
        Dim ScopeDataView1 As Mitov.PlotLab.ScopeDataView = New Mitov.PlotLab.ScopeDataView()
        Dim DisplayViewBackground1 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayGridLineSettings1 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen2 As Vcl.VclPen = New Vcl.VclPen()
        Dim DataChartHighlighting1 As Mitov.PlotLab.DataChartHighlighting = New Mitov.PlotLab.DataChartHighlighting()
        Dim ChannelItemHighlighting1 As Mitov.PlotLab.ChannelItemHighlighting = New Mitov.PlotLab.ChannelItemHighlighting()
        Dim ChannelItemHighlighting2 As Mitov.PlotLab.ChannelItemHighlighting = New Mitov.PlotLab.ChannelItemHighlighting()
        Dim DisplayItemHighlighting1 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting2 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting3 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting4 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting5 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim ChannelMouseHitPoint1 As Mitov.PlotLab.ChannelMouseHitPoint = New Mitov.PlotLab.ChannelMouseHitPoint()
        Dim OptionalLabel1 As Mitov.BasicLab.OptionalLabel = New Mitov.BasicLab.OptionalLabel()
        Dim DisplayItemHighlighting6 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim PinList1 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Dim ScopeLegendView1 As Mitov.PlotLab.ScopeLegendView = New Mitov.PlotLab.ScopeLegendView()
        Dim DisplayViewBackground2 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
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
        Dim LegendGroup6 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel6 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup7 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel7 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayViewSize1 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim LegendGroup8 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel8 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayTitle1 As Mitov.PlotLab.DisplayTitle = New Mitov.PlotLab.DisplayTitle()
        Dim DisplayViewBackground3 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayViewSize2 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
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
        Me.Raw = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.SegmentGauge4 = New Mitov.InstrumentLab.SegmentGauge(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SegmentGauge3 = New Mitov.InstrumentLab.SegmentGauge(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SegmentGauge2 = New Mitov.InstrumentLab.SegmentGauge(Me.components)
        Me.SegmentGauge1 = New Mitov.InstrumentLab.SegmentGauge(Me.components)
        Me.Turbine = New Mitov.PlotLab.Scope(Me.components)
        Me.Compressor = New Mitov.PlotLab.Scope(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Waterfall2 = New Mitov.PlotLab.Waterfall(Me.components)
        Me.Waterfall1 = New Mitov.PlotLab.Waterfall(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RawTurb = New Mitov.PlotLab.Scope(Me.components)
        Me.RawComp = New Mitov.PlotLab.Scope(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Raw_Cal = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RMS_Average = New System.Windows.Forms.TextBox()
        Me.FFT_Cal = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FFTWindow = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FreqRes = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TurbineBladepass = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CompBladepass = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.MechLoose = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RotorBalance = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TurbineBlades = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CompBlades = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Fc = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Fbd = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Fird = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Ford = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ContAng = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PitchDia = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.BallDia = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NumBalls = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Turb_Response = New Mitov.PlotLab.Scope(Me.components)
        Me.Comp_Response = New Mitov.PlotLab.Scope(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TestFreq = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonOpen = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Clear_Button = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AudioIn1 = New Mitov.AudioLab.AudioIn(Me.components)
        Me.AudioToReal1 = New Mitov.AudioLab.AudioToReal(Me.components)
        Me.AudioToReal2 = New Mitov.AudioLab.AudioToReal(Me.components)
        Me.Fourier1 = New Mitov.SignalLab.Fourier(Me.components)
        Me.Fourier2 = New Mitov.SignalLab.Fourier(Me.components)
        Me.ExternalWaterfallElement1 = New Mitov.PlotLab.ExternalWaterfallElement(Me, True)
        Me.ApplyRealConst1 = New Mitov.SignalLab.ApplyRealConst(Me.components)
        Me.ApplyRealConst2 = New Mitov.SignalLab.ApplyRealConst(Me.components)
        Me.RPM = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EGT = New System.Windows.Forms.TextBox()
        Me.TestDate = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TurbineName = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ApplyRealConst5 = New Mitov.SignalLab.ApplyRealConst(Me.components)
        Me.ApplyRealConst6 = New Mitov.SignalLab.ApplyRealConst(Me.components)
        Me.GenericReal1 = New Mitov.SignalLab.GenericReal(Me.components)
        Me.GenericRealValue1 = New Mitov.SignalLab.GenericRealValue(Me.components)
        Me.PowerSpectrum1 = New Mitov.SignalLab.PowerSpectrum(Me.components)
        Me.AverageValue3 = New Mitov.SignalLab.AverageValue(Me.components)
        Me.GenericRealValue2 = New Mitov.SignalLab.GenericRealValue(Me.components)
        Me.AverageValue4 = New Mitov.SignalLab.AverageValue(Me.components)
        Me.GenericReal2 = New Mitov.SignalLab.GenericReal(Me.components)
        Me.GenericRealValue3 = New Mitov.SignalLab.GenericRealValue(Me.components)
        Me.GenericRealValue4 = New Mitov.SignalLab.GenericRealValue(Me.components)
        Me.AverageValue5 = New Mitov.SignalLab.AverageValue(Me.components)
        Me.AverageValue6 = New Mitov.SignalLab.AverageValue(Me.components)
        Me.PowerSpectrum2 = New Mitov.SignalLab.PowerSpectrum(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RunTime = New System.Windows.Forms.TextBox()
        Me.BandPass1 = New Mitov.SignalLab.BandPass(Me.components)
        Me.BandPass2 = New Mitov.SignalLab.BandPass(Me.components)
        Me.LabelF = New System.Windows.Forms.Label()
        Me.FreqLow = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.FreqHigh = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Raw.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SegmentGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Turbine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Compressor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Waterfall2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Waterfall1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.RawTurb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RawComp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.Turb_Response, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comp_Response, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AudioIn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AudioToReal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AudioToReal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fourier1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fourier2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExternalWaterfallElement1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplyRealConst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplyRealConst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplyRealConst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplyRealConst6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenericReal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenericRealValue1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerSpectrum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AverageValue3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenericRealValue2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AverageValue4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenericReal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenericRealValue3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenericRealValue4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AverageValue5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AverageValue6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerSpectrum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandPass1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandPass2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Raw
        '
        Me.Raw.Controls.Add(Me.TabPage1)
        Me.Raw.Controls.Add(Me.TabPage2)
        Me.Raw.Controls.Add(Me.TabPage5)
        Me.Raw.Controls.Add(Me.TabPage3)
        Me.Raw.Controls.Add(Me.TabPage4)
        Me.Raw.Controls.Add(Me.TabPage6)
        Me.Raw.Location = New System.Drawing.Point(12, 12)
        Me.Raw.Name = "Raw"
        Me.Raw.SelectedIndex = 0
        Me.Raw.Size = New System.Drawing.Size(969, 635)
        Me.Raw.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.SegmentGauge4)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.SegmentGauge3)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.SegmentGauge2)
        Me.TabPage1.Controls.Add(Me.SegmentGauge1)
        Me.TabPage1.Controls.Add(Me.Turbine)
        Me.TabPage1.Controls.Add(Me.Compressor)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(961, 609)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Spectrum"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(861, 467)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(68, 13)
        Me.Label48.TabIndex = 202
        Me.Label48.Text = "RMS (mm/S)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(861, 167)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 13)
        Me.Label47.TabIndex = 199
        Me.Label47.Text = "RMS (mm/S)"
        '
        'SegmentGauge4
        '
        Me.SegmentGauge4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize1.Value = 0.1!
        DecimalPointOffset1.Bottom = ElementSize1
        ElementSize2.Value = 0.04!
        DecimalPointOffset1.Right = ElementSize2
        DecimalPointSegment1.Offset = DecimalPointOffset1
        ElementSize3.Value = 0.13!
        DecimalPointSegment1.Size = ElementSize3
        DecimalPointSegment1.Visible = True
        Me.SegmentGauge4.DecimalPoint = DecimalPointSegment1
        SegmentGaugeDigits1.Base = CType(10UI, UInteger)
        SegmentGaugeDigits1.NumberDigits = CType(5UI, UInteger)
        Me.SegmentGauge4.Digits = SegmentGaugeDigits1
        ElementSize4.Value = 0.1!
        SegmentIndents1.Bottom = ElementSize4
        ElementSize5.Value = 0.1!
        SegmentIndents1.Left = ElementSize5
        ElementSize6.Value = 0.1!
        SegmentIndents1.Right = ElementSize6
        ElementSize7.Value = 0.1!
        SegmentIndents1.Top = ElementSize7
        Me.SegmentGauge4.Indents = SegmentIndents1
        '
        'SegmentGauge4.InputPin
        '
        SinkPin1.ConnectionData = CType(resources.GetObject("SinkPin1.ConnectionData"), OpenWire.PinConnections)
        Me.SegmentGauge4.InputPin = SinkPin1
        Me.SegmentGauge4.InternalData = CType(resources.GetObject("SegmentGauge4.InternalData"), Vcl.VclBinaryData)
        Me.SegmentGauge4.Location = New System.Drawing.Point(843, 484)
        Me.SegmentGauge4.Max = 1000.0R
        Me.SegmentGauge4.Min = 0.0R
        Me.SegmentGauge4.Name = "SegmentGauge4"
        ScalePrecision1.FixedPrecision = True
        ScalePrecision1.NumberDigits = CType(3UI, UInteger)
        Me.SegmentGauge4.Precision = ScalePrecision1
        Rotation2.Angle = 0.0!
        Rotation2.Width = 0.7!
        Me.SegmentGauge4.Rotation = Rotation2
        Segment1.CenterColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Segment1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize8.Value = 0.01!
        Segment1.Gap = ElementSize8
        Segment1.InactiveColor = InactiveColor1
        ElementSize9.Value = 0.13!
        Segment1.Width = ElementSize9
        Me.SegmentGauge4.Segments = Segment1
        ElementSize10.Value = 0.4!
        SignSegment1.Length = ElementSize10
        ElementSize11.Value = 0.3!
        SignSegmentOffsets1.Separation = ElementSize11
        ElementOffsetSize1.Value = 0.0!
        SignSegmentOffsets1.X = ElementOffsetSize1
        ElementOffsetSize2.Value = 0.0!
        SignSegmentOffsets1.Y = ElementOffsetSize2
        SignSegment1.Offsets = SignSegmentOffsets1
        ElementSize12.Value = 0.6!
        SignSegment1.Size = ElementSize12
        SignSegment1.Visible = True
        ElementSize13.Value = 0.15!
        SignSegment1.Width = ElementSize13
        Me.SegmentGauge4.Sign = SignSegment1
        Me.SegmentGauge4.Size = New System.Drawing.Size(108, 22)
        Me.SegmentGauge4.TabIndex = 201
        Me.SegmentGauge4.Text = "SegmentGauge4"
        Me.SegmentGauge4.Value = 0.0R
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(861, 422)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "RMS (mm/S^2)"
        '
        'SegmentGauge3
        '
        Me.SegmentGauge3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize14.Value = 0.1!
        DecimalPointOffset2.Bottom = ElementSize14
        ElementSize15.Value = 0.04!
        DecimalPointOffset2.Right = ElementSize15
        DecimalPointSegment2.Offset = DecimalPointOffset2
        ElementSize16.Value = 0.13!
        DecimalPointSegment2.Size = ElementSize16
        DecimalPointSegment2.Visible = True
        Me.SegmentGauge3.DecimalPoint = DecimalPointSegment2
        SegmentGaugeDigits2.Base = CType(10UI, UInteger)
        SegmentGaugeDigits2.NumberDigits = CType(5UI, UInteger)
        Me.SegmentGauge3.Digits = SegmentGaugeDigits2
        ElementSize17.Value = 0.1!
        SegmentIndents2.Bottom = ElementSize17
        ElementSize18.Value = 0.1!
        SegmentIndents2.Left = ElementSize18
        ElementSize19.Value = 0.1!
        SegmentIndents2.Right = ElementSize19
        ElementSize20.Value = 0.1!
        SegmentIndents2.Top = ElementSize20
        Me.SegmentGauge3.Indents = SegmentIndents2
        '
        'SegmentGauge3.InputPin
        '
        SinkPin2.ConnectionData = CType(resources.GetObject("SinkPin2.ConnectionData"), OpenWire.PinConnections)
        Me.SegmentGauge3.InputPin = SinkPin2
        Me.SegmentGauge3.InternalData = CType(resources.GetObject("SegmentGauge3.InternalData"), Vcl.VclBinaryData)
        Me.SegmentGauge3.Location = New System.Drawing.Point(843, 184)
        Me.SegmentGauge3.Max = 1000.0R
        Me.SegmentGauge3.Min = 0.0R
        Me.SegmentGauge3.Name = "SegmentGauge3"
        ScalePrecision2.FixedPrecision = True
        ScalePrecision2.NumberDigits = CType(3UI, UInteger)
        Me.SegmentGauge3.Precision = ScalePrecision2
        Rotation3.Angle = 0.0!
        Rotation3.Width = 0.7!
        Me.SegmentGauge3.Rotation = Rotation3
        Segment2.CenterColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Segment2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize21.Value = 0.01!
        Segment2.Gap = ElementSize21
        Segment2.InactiveColor = InactiveColor2
        ElementSize22.Value = 0.13!
        Segment2.Width = ElementSize22
        Me.SegmentGauge3.Segments = Segment2
        ElementSize23.Value = 0.4!
        SignSegment2.Length = ElementSize23
        ElementSize24.Value = 0.3!
        SignSegmentOffsets2.Separation = ElementSize24
        ElementOffsetSize3.Value = 0.0!
        SignSegmentOffsets2.X = ElementOffsetSize3
        ElementOffsetSize4.Value = 0.0!
        SignSegmentOffsets2.Y = ElementOffsetSize4
        SignSegment2.Offsets = SignSegmentOffsets2
        ElementSize25.Value = 0.6!
        SignSegment2.Size = ElementSize25
        SignSegment2.Visible = True
        ElementSize26.Value = 0.15!
        SignSegment2.Width = ElementSize26
        Me.SegmentGauge3.Sign = SignSegment2
        Me.SegmentGauge3.Size = New System.Drawing.Size(108, 22)
        Me.SegmentGauge3.TabIndex = 198
        Me.SegmentGauge3.Text = "SegmentGauge3"
        Me.SegmentGauge3.Value = 0.0R
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(861, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "RMS (mm/S^2)"
        '
        'SegmentGauge2
        '
        Me.SegmentGauge2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize27.Value = 0.1!
        DecimalPointOffset3.Bottom = ElementSize27
        ElementSize28.Value = 0.04!
        DecimalPointOffset3.Right = ElementSize28
        DecimalPointSegment3.Offset = DecimalPointOffset3
        ElementSize29.Value = 0.13!
        DecimalPointSegment3.Size = ElementSize29
        DecimalPointSegment3.Visible = True
        Me.SegmentGauge2.DecimalPoint = DecimalPointSegment3
        SegmentGaugeDigits3.Base = CType(10UI, UInteger)
        SegmentGaugeDigits3.NumberDigits = CType(5UI, UInteger)
        Me.SegmentGauge2.Digits = SegmentGaugeDigits3
        ElementSize30.Value = 0.1!
        SegmentIndents3.Bottom = ElementSize30
        ElementSize31.Value = 0.1!
        SegmentIndents3.Left = ElementSize31
        ElementSize32.Value = 0.1!
        SegmentIndents3.Right = ElementSize32
        ElementSize33.Value = 0.1!
        SegmentIndents3.Top = ElementSize33
        Me.SegmentGauge2.Indents = SegmentIndents3
        '
        'SegmentGauge2.InputPin
        '
        SinkPin3.ConnectionData = CType(resources.GetObject("SinkPin3.ConnectionData"), OpenWire.PinConnections)
        Me.SegmentGauge2.InputPin = SinkPin3
        Me.SegmentGauge2.InternalData = CType(resources.GetObject("SegmentGauge2.InternalData"), Vcl.VclBinaryData)
        Me.SegmentGauge2.Location = New System.Drawing.Point(843, 438)
        Me.SegmentGauge2.Max = 1000000.0R
        Me.SegmentGauge2.Min = 0.0R
        Me.SegmentGauge2.Name = "SegmentGauge2"
        ScalePrecision3.FixedPrecision = True
        ScalePrecision3.NumberDigits = CType(0UI, UInteger)
        Me.SegmentGauge2.Precision = ScalePrecision3
        Rotation4.Angle = 0.0!
        Rotation4.Width = 0.7!
        Me.SegmentGauge2.Rotation = Rotation4
        Segment3.CenterColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Segment3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize34.Value = 0.01!
        Segment3.Gap = ElementSize34
        Segment3.InactiveColor = InactiveColor3
        ElementSize35.Value = 0.13!
        Segment3.Width = ElementSize35
        Me.SegmentGauge2.Segments = Segment3
        ElementSize36.Value = 0.4!
        SignSegment3.Length = ElementSize36
        ElementSize37.Value = 0.3!
        SignSegmentOffsets3.Separation = ElementSize37
        ElementOffsetSize5.Value = 0.0!
        SignSegmentOffsets3.X = ElementOffsetSize5
        ElementOffsetSize6.Value = 0.0!
        SignSegmentOffsets3.Y = ElementOffsetSize6
        SignSegment3.Offsets = SignSegmentOffsets3
        ElementSize38.Value = 0.6!
        SignSegment3.Size = ElementSize38
        SignSegment3.Visible = True
        ElementSize39.Value = 0.15!
        SignSegment3.Width = ElementSize39
        Me.SegmentGauge2.Sign = SignSegment3
        Me.SegmentGauge2.Size = New System.Drawing.Size(108, 22)
        Me.SegmentGauge2.TabIndex = 45
        Me.SegmentGauge2.Text = "SegmentGauge2"
        Me.SegmentGauge2.Value = 0.0R
        '
        'SegmentGauge1
        '
        Me.SegmentGauge1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize40.Value = 0.1!
        DecimalPointOffset4.Bottom = ElementSize40
        ElementSize41.Value = 0.04!
        DecimalPointOffset4.Right = ElementSize41
        DecimalPointSegment4.Offset = DecimalPointOffset4
        ElementSize42.Value = 0.13!
        DecimalPointSegment4.Size = ElementSize42
        DecimalPointSegment4.Visible = True
        Me.SegmentGauge1.DecimalPoint = DecimalPointSegment4
        SegmentGaugeDigits4.Base = CType(10UI, UInteger)
        SegmentGaugeDigits4.NumberDigits = CType(5UI, UInteger)
        Me.SegmentGauge1.Digits = SegmentGaugeDigits4
        ElementSize43.Value = 0.1!
        SegmentIndents4.Bottom = ElementSize43
        ElementSize44.Value = 0.1!
        SegmentIndents4.Left = ElementSize44
        ElementSize45.Value = 0.1!
        SegmentIndents4.Right = ElementSize45
        ElementSize46.Value = 0.1!
        SegmentIndents4.Top = ElementSize46
        Me.SegmentGauge1.Indents = SegmentIndents4
        '
        'SegmentGauge1.InputPin
        '
        SinkPin4.ConnectionData = CType(resources.GetObject("SinkPin4.ConnectionData"), OpenWire.PinConnections)
        Me.SegmentGauge1.InputPin = SinkPin4
        Me.SegmentGauge1.InternalData = CType(resources.GetObject("SegmentGauge1.InternalData"), Vcl.VclBinaryData)
        Me.SegmentGauge1.Location = New System.Drawing.Point(843, 138)
        Me.SegmentGauge1.Max = 1000000.0R
        Me.SegmentGauge1.Min = 0.0R
        Me.SegmentGauge1.Name = "SegmentGauge1"
        ScalePrecision4.FixedPrecision = True
        ScalePrecision4.NumberDigits = CType(0UI, UInteger)
        Me.SegmentGauge1.Precision = ScalePrecision4
        Rotation5.Angle = 0.0!
        Rotation5.Width = 0.7!
        Me.SegmentGauge1.Rotation = Rotation5
        Segment4.CenterColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Segment4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ElementSize47.Value = 0.01!
        Segment4.Gap = ElementSize47
        Segment4.InactiveColor = InactiveColor4
        ElementSize48.Value = 0.13!
        Segment4.Width = ElementSize48
        Me.SegmentGauge1.Segments = Segment4
        ElementSize49.Value = 0.4!
        SignSegment4.Length = ElementSize49
        ElementSize50.Value = 0.3!
        SignSegmentOffsets4.Separation = ElementSize50
        ElementOffsetSize7.Value = 0.0!
        SignSegmentOffsets4.X = ElementOffsetSize7
        ElementOffsetSize8.Value = 0.0!
        SignSegmentOffsets4.Y = ElementOffsetSize8
        SignSegment4.Offsets = SignSegmentOffsets4
        ElementSize51.Value = 0.6!
        SignSegment4.Size = ElementSize51
        SignSegment4.Visible = True
        ElementSize52.Value = 0.15!
        SignSegment4.Width = ElementSize52
        Me.SegmentGauge1.Sign = SignSegment4
        Me.SegmentGauge1.Size = New System.Drawing.Size(108, 22)
        Me.SegmentGauge1.TabIndex = 44
        Me.SegmentGauge1.Text = "SegmentGauge1"
        Me.SegmentGauge1.Value = 0.0R
        '
        'Turbine
        '
        Me.Turbine.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeChannel1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeChannel1.MouseCursor = System.Windows.Forms.Cursors.Default
        ScopeChannel1.Name = "Ch2"
        ScopePoints1.Brush = New Vcl.VclBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)), 0)
        VclPen1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen1.InternalData = CType(resources.GetObject("VclPen1.InternalData"), Vcl.VclBinaryData)
        ScopePoints1.Pen = VclPen1
        ScopePoints1.Size = CType(3UI, UInteger)
        ScopeChannel1.Points = ScopePoints1
        ScopeChannel1.SizeLimit = CType(0UI, UInteger)
        ScopeChannel1.XAxisIndex = 0
        ScopeChannel1.YAxisIndex = 0
        Me.Turbine.Channels.AddRange(New Mitov.PlotLab.ScopeChannel() {ScopeChannel1})
        DisplayViewBackground1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeDataView1.Background = DisplayViewBackground1
        VclPen2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen2.InternalData = CType(resources.GetObject("VclPen2.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings1.Pen = VclPen2
        ScopeDataView1.Border = DisplayGridLineSettings1
        Me.Turbine.DataView = ScopeDataView1
        ChannelItemHighlighting1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.ChannelLinks = ChannelItemHighlighting1
        ChannelItemHighlighting2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.Channels = ChannelItemHighlighting2
        DisplayItemHighlighting1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.CursorLinks = DisplayItemHighlighting1
        DisplayItemHighlighting2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.Cursors = DisplayItemHighlighting2
        DisplayItemHighlighting3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.Ellipses = DisplayItemHighlighting3
        DisplayItemHighlighting4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.Labels = DisplayItemHighlighting4
        DisplayItemHighlighting5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.Markers = DisplayItemHighlighting5
        ChannelMouseHitPoint1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        OptionalLabel1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 11I, 0I)
        ChannelMouseHitPoint1.PointLabel = OptionalLabel1
        DataChartHighlighting1.MouseHitPoint = ChannelMouseHitPoint1
        DisplayItemHighlighting6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting1.Zones = DisplayItemHighlighting6
        Me.Turbine.Highlighting = DataChartHighlighting1
        '
        'Turbine.InputPins
        '
        PinList1.ConnectionData = CType(resources.GetObject("PinList1.ConnectionData"), OpenWire.PinConnections)
        Me.Turbine.InputPins = PinList1
        Me.Turbine.InternalData = CType(resources.GetObject("Turbine.InternalData"), Vcl.VclBinaryData)
        DisplayViewBackground2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeLegendView1.Background = DisplayViewBackground2
        LegendViewButtonSettings1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.Cursor = System.Windows.Forms.Cursors.Default
        LegendViewButtonSettings1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings1.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeLegendView1.Buttons = LegendViewButtonSettings1
        DisplayLabel1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup1.Caption = DisplayLabel1
        LegendGroup1.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.ChannelLinks = LegendGroup1
        DisplayLabel2.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup2.Caption = DisplayLabel2
        LegendGroup2.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.Channels = LegendGroup2
        DisplayLabel3.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup3.Caption = DisplayLabel3
        LegendGroup3.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.CursorLinks = LegendGroup3
        DisplayLabel4.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup4.Caption = DisplayLabel4
        LegendGroup4.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.Cursors = LegendGroup4
        DisplayLabel5.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup5.Caption = DisplayLabel5
        LegendGroup5.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.Ellipses = LegendGroup5
        ScopeLegendView1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 11I, 0I)
        ScopeLegendView1.InternalData = CType(resources.GetObject("ScopeLegendView1.InternalData"), Vcl.VclBinaryData)
        DisplayLabel6.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup6.Caption = DisplayLabel6
        LegendGroup6.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.Labels = LegendGroup6
        DisplayLabel7.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup7.Caption = DisplayLabel7
        LegendGroup7.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.MarkerGroups = LegendGroup7
        DisplayViewSize1.Size = CType(100UI, UInteger)
        ScopeLegendView1.ViewSize = DisplayViewSize1
        DisplayLabel8.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 13I, 1I)
        LegendGroup8.Caption = DisplayLabel8
        LegendGroup8.Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView1.Zones = LegendGroup8
        Me.Turbine.Legend = ScopeLegendView1
        Me.Turbine.Location = New System.Drawing.Point(6, 304)
        Me.Turbine.Name = "Turbine"
        Me.Turbine.RefreshInterval = CType(100UI, UInteger)
        Me.Turbine.Size = New System.Drawing.Size(908, 299)
        Me.Turbine.SizeLimit = CType(0UI, UInteger)
        Me.Turbine.TabIndex = 1
        Me.Turbine.Text = "Turbine"
        DisplayViewBackground3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayTitle1.Background = DisplayViewBackground3
        DisplayTitle1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 21I, 1I)
        DisplayTitle1.InternalData = CType(resources.GetObject("DisplayTitle1.InternalData"), Vcl.VclBinaryData)
        DisplayTitle1.Text = "Turbine"
        DisplayViewSize2.Size = CType(100UI, UInteger)
        DisplayTitle1.ViewSize = DisplayViewSize2
        Me.Turbine.Title = DisplayTitle1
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
        '
        'DisplayToolBar1.Position
        '
        ToolBarPosition1.InternalData = CType(resources.GetObject("ToolBarPosition1.InternalData"), Vcl.VclBinaryData)
        DisplayToolBar1.Position = ToolBarPosition1
        Me.Turbine.ToolBar = DisplayToolBar1
        DisplayTrails1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DisplayTrails1.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1I, 0I, CType(True, Boolean), 11I, 0I)
        DisplayTrails1.Width = CType(1UI, UInteger)
        Me.Turbine.Trails = DisplayTrails1
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
