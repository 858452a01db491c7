Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim ScopeYAxis3 As Mitov.PlotLab.ScopeYAxis = New Mitov.PlotLab.ScopeYAxis()
        Dim ScopeAutoScaling4 As Mitov.PlotLab.ScopeAutoScaling = New Mitov.PlotLab.ScopeAutoScaling()
        Dim ScopeAutoScalingSpace4 As Mitov.PlotLab.ScopeAutoScalingSpace = New Mitov.PlotLab.ScopeAutoScalingSpace()
        Dim ScopeAutoScalingSpace5 As Mitov.PlotLab.ScopeAutoScalingSpace = New Mitov.PlotLab.ScopeAutoScalingSpace()
        Dim DisplayTitleLabel3 As Mitov.PlotLab.DisplayTitleLabel = New Mitov.PlotLab.DisplayTitleLabel()
        Dim DisplayViewBackground10 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings4 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim DisplayAxisCursorSettings4 As Mitov.PlotLab.DisplayAxisCursorSettings = New Mitov.PlotLab.DisplayAxisCursorSettings()
        Dim DisplayGridDirectionalLinesSettings4 As Mitov.PlotLab.DisplayGridDirectionalLinesSettings = New Mitov.PlotLab.DisplayGridDirectionalLinesSettings()
        Dim DisplayGridLineSettings4 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen17 As Vcl.VclPen = New Vcl.VclPen()
        Dim DisplayGridLineSettings5 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen18 As Vcl.VclPen = New Vcl.VclPen()
        Dim AxisFormat10 As Mitov.PlotLab.AxisFormat = New Mitov.PlotLab.AxisFormat()
        Dim MajorTicks4 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart4 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MaxAxisValue4 As Mitov.PlotLab.MaxAxisValue = New Mitov.PlotLab.MaxAxisValue()
        Dim DisplayValueRange67 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue133 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue134 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue10 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim AxisValue4 As Mitov.PlotLab.AxisValue = New Mitov.PlotLab.AxisValue()
        Dim DisplayValueRange68 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue135 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue136 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue11 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim MinorTicks4 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim AxisToolBar4 As Mitov.PlotLab.AxisToolBar = New Mitov.PlotLab.AxisToolBar()
        Dim AxisToolBarButtons4 As Mitov.PlotLab.AxisToolBarButtons = New Mitov.PlotLab.AxisToolBarButtons()
        Dim ToolBarButtonSize4 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton4 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage10 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton5 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage11 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton6 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage12 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton7 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage13 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayViewSize5 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayAxisZoom4 As Mitov.PlotLab.DisplayAxisZoom = New Mitov.PlotLab.DisplayAxisZoom()
        Dim DisplayValueRange69 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue137 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue138 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim StatePin2 As OpenWire.Proxy.StatePin = New OpenWire.Proxy.StatePin()
        Dim DisplayZoom2 As Mitov.PlotLab.DisplayZoom = New Mitov.PlotLab.DisplayZoom()
        Dim ScopeChannel2 As Mitov.PlotLab.ScopeChannel = New Mitov.PlotLab.ScopeChannel()
        Dim ScopePoints3 As Mitov.PlotLab.ScopePoints = New Mitov.PlotLab.ScopePoints()
        Dim VclPen19 As Vcl.VclPen = New Vcl.VclPen()
        Dim ScopeDataView3 As Mitov.PlotLab.ScopeDataView = New Mitov.PlotLab.ScopeDataView()
        Dim DisplayViewBackground11 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayGridLineSettings6 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen20 As Vcl.VclPen = New Vcl.VclPen()
        Dim DataChartHighlighting4 As Mitov.PlotLab.DataChartHighlighting = New Mitov.PlotLab.DataChartHighlighting()
        Dim ChannelItemHighlighting5 As Mitov.PlotLab.ChannelItemHighlighting = New Mitov.PlotLab.ChannelItemHighlighting()
        Dim ChannelItemHighlighting6 As Mitov.PlotLab.ChannelItemHighlighting = New Mitov.PlotLab.ChannelItemHighlighting()
        Dim DisplayItemHighlighting43 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting44 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting45 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting46 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim DisplayItemHighlighting47 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim ChannelMouseHitPoint4 As Mitov.PlotLab.ChannelMouseHitPoint = New Mitov.PlotLab.ChannelMouseHitPoint()
        Dim OptionalLabel55 As Mitov.BasicLab.OptionalLabel = New Mitov.BasicLab.OptionalLabel()
        Dim DisplayItemHighlighting48 As Mitov.PlotLab.DisplayItemHighlighting = New Mitov.PlotLab.DisplayItemHighlighting()
        Dim PinList7 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Dim ScopeLegendView4 As Mitov.PlotLab.ScopeLegendView = New Mitov.PlotLab.ScopeLegendView()
        Dim DisplayViewBackground12 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim LegendViewButtonSettings4 As Mitov.PlotLab.LegendViewButtonSettings = New Mitov.PlotLab.LegendViewButtonSettings()
        Dim LegendGroup13 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel25 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup14 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel26 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup15 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel27 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup16 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel28 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup17 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel29 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup18 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel30 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim LegendGroup19 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel31 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayViewSize6 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim LegendGroup20 As Mitov.PlotLab.LegendGroup = New Mitov.PlotLab.LegendGroup()
        Dim DisplayLabel32 As Mitov.PlotLab.DisplayLabel = New Mitov.PlotLab.DisplayLabel()
        Dim DisplayTitle6 As Mitov.PlotLab.DisplayTitle = New Mitov.PlotLab.DisplayTitle()
        Dim DisplayViewBackground13 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim DisplayViewSize7 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayToolBar4 As Mitov.PlotLab.DisplayToolBar = New Mitov.PlotLab.DisplayToolBar()
        Dim DisplayToolBarButtons4 As Mitov.PlotLab.DisplayToolBarButtons = New Mitov.PlotLab.DisplayToolBarButtons()
        Dim DisplayToolBarButton8 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage14 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton9 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage15 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton10 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage16 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton11 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage17 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton12 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage18 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton13 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage19 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton14 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage20 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ToolBarButtonSize5 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton15 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage21 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton16 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage22 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton17 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage23 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton18 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage24 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton19 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage25 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton20 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage26 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton21 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage27 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ToolBarPosition6 As Mitov.PlotLab.ToolBarPosition = New Mitov.PlotLab.ToolBarPosition()
        Dim DisplayTrails4 As Mitov.PlotLab.DisplayTrails = New Mitov.PlotLab.DisplayTrails()
        Dim ScopeXAxis4 As Mitov.PlotLab.ScopeXAxis = New Mitov.PlotLab.ScopeXAxis()
        Dim DisplayTitleLabel4 As Mitov.PlotLab.DisplayTitleLabel = New Mitov.PlotLab.DisplayTitleLabel()
        Dim DisplayViewBackground14 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings5 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim DisplayAxisCursorSettings5 As Mitov.PlotLab.DisplayAxisCursorSettings = New Mitov.PlotLab.DisplayAxisCursorSettings()
        Dim DisplayGridDirectionalLinesSettings5 As Mitov.PlotLab.DisplayGridDirectionalLinesSettings = New Mitov.PlotLab.DisplayGridDirectionalLinesSettings()
        Dim DisplayGridLineSettings7 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen21 As Vcl.VclPen = New Vcl.VclPen()
        Dim DisplayGridLineSettings8 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen22 As Vcl.VclPen = New Vcl.VclPen()
        Dim AxisFormat11 As Mitov.PlotLab.AxisFormat = New Mitov.PlotLab.AxisFormat()
        Dim MajorTicks5 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart5 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MaxAxisValue5 As Mitov.PlotLab.MaxAxisValue = New Mitov.PlotLab.MaxAxisValue()
        Dim DisplayValueRange70 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue139 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue140 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue12 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim ScopeMaxSample4 As Mitov.PlotLab.ScopeMaxSample = New Mitov.PlotLab.ScopeMaxSample()
        Dim AxisValue5 As Mitov.PlotLab.AxisValue = New Mitov.PlotLab.AxisValue()
        Dim DisplayValueRange71 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue141 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue142 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue13 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim MinorTicks5 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim AxisToolBar5 As Mitov.PlotLab.AxisToolBar = New Mitov.PlotLab.AxisToolBar()
        Dim AxisToolBarButtons5 As Mitov.PlotLab.AxisToolBarButtons = New Mitov.PlotLab.AxisToolBarButtons()
        Dim ToolBarButtonSize6 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton22 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage28 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton23 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage29 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton24 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage30 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton25 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage31 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim ScopeXAxisUnitScale4 As Mitov.PlotLab.ScopeXAxisUnitScale = New Mitov.PlotLab.ScopeXAxisUnitScale()
        Dim DisplayViewSize8 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayAxisZoom5 As Mitov.PlotLab.DisplayAxisZoom = New Mitov.PlotLab.DisplayAxisZoom()
        Dim DisplayValueRange72 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue143 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue144 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim StatePin3 As OpenWire.Proxy.StatePin = New OpenWire.Proxy.StatePin()
        Dim PinList8 As OpenWire.Proxy.PinList = New OpenWire.Proxy.PinList()
        Dim ScopeYAxis4 As Mitov.PlotLab.ScopeYAxis = New Mitov.PlotLab.ScopeYAxis()
        Dim ScopeAutoScaling5 As Mitov.PlotLab.ScopeAutoScaling = New Mitov.PlotLab.ScopeAutoScaling()
        Dim ScopeAutoScalingSpace6 As Mitov.PlotLab.ScopeAutoScalingSpace = New Mitov.PlotLab.ScopeAutoScalingSpace()
        Dim ScopeAutoScalingSpace7 As Mitov.PlotLab.ScopeAutoScalingSpace = New Mitov.PlotLab.ScopeAutoScalingSpace()
        Dim DisplayTitleLabel5 As Mitov.PlotLab.DisplayTitleLabel = New Mitov.PlotLab.DisplayTitleLabel()
        Dim DisplayViewBackground15 As Mitov.PlotLab.DisplayViewBackground = New Mitov.PlotLab.DisplayViewBackground()
        Dim ViewButtonSettings6 As Mitov.PlotLab.ViewButtonSettings = New Mitov.PlotLab.ViewButtonSettings()
        Dim DisplayAxisCursorSettings6 As Mitov.PlotLab.DisplayAxisCursorSettings = New Mitov.PlotLab.DisplayAxisCursorSettings()
        Dim DisplayGridDirectionalLinesSettings6 As Mitov.PlotLab.DisplayGridDirectionalLinesSettings = New Mitov.PlotLab.DisplayGridDirectionalLinesSettings()
        Dim DisplayGridLineSettings9 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen23 As Vcl.VclPen = New Vcl.VclPen()
        Dim DisplayGridLineSettings10 As Mitov.PlotLab.DisplayGridLineSettings = New Mitov.PlotLab.DisplayGridLineSettings()
        Dim VclPen24 As Vcl.VclPen = New Vcl.VclPen()
        Dim AxisFormat12 As Mitov.PlotLab.AxisFormat = New Mitov.PlotLab.AxisFormat()
        Dim MajorTicks6 As Mitov.PlotLab.MajorTicks = New Mitov.PlotLab.MajorTicks()
        Dim TicksStart6 As Mitov.PlotLab.TicksStart = New Mitov.PlotLab.TicksStart()
        Dim MaxAxisValue6 As Mitov.PlotLab.MaxAxisValue = New Mitov.PlotLab.MaxAxisValue()
        Dim DisplayValueRange73 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue145 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue146 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue14 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim AxisValue6 As Mitov.PlotLab.AxisValue = New Mitov.PlotLab.AxisValue()
        Dim DisplayValueRange74 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue147 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue148 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim BasicAxisValue15 As Mitov.PlotLab.BasicAxisValue = New Mitov.PlotLab.BasicAxisValue()
        Dim MinorTicks6 As Mitov.PlotLab.MinorTicks = New Mitov.PlotLab.MinorTicks()
        Dim AxisToolBar6 As Mitov.PlotLab.AxisToolBar = New Mitov.PlotLab.AxisToolBar()
        Dim AxisToolBarButtons6 As Mitov.PlotLab.AxisToolBarButtons = New Mitov.PlotLab.AxisToolBarButtons()
        Dim ToolBarButtonSize7 As Mitov.PlotLab.ToolBarButtonSize = New Mitov.PlotLab.ToolBarButtonSize()
        Dim DisplayToolBarButton26 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage32 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton27 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage33 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton28 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage34 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayToolBarButton29 As Mitov.PlotLab.DisplayToolBarButton = New Mitov.PlotLab.DisplayToolBarButton()
        Dim DisplayToolBarButtonImage35 As Mitov.PlotLab.DisplayToolBarButtonImage = New Mitov.PlotLab.DisplayToolBarButtonImage()
        Dim DisplayViewSize9 As Mitov.PlotLab.DisplayViewSize = New Mitov.PlotLab.DisplayViewSize()
        Dim DisplayAxisZoom6 As Mitov.PlotLab.DisplayAxisZoom = New Mitov.PlotLab.DisplayAxisZoom()
        Dim DisplayValueRange75 As Mitov.PlotLab.DisplayValueRange = New Mitov.PlotLab.DisplayValueRange()
        Dim DisplayOptionalValue149 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim DisplayOptionalValue150 As Mitov.PlotLab.DisplayOptionalValue = New Mitov.PlotLab.DisplayOptionalValue()
        Dim StatePin4 As OpenWire.Proxy.StatePin = New OpenWire.Proxy.StatePin()
        Dim DisplayZoom3 As Mitov.PlotLab.DisplayZoom = New Mitov.PlotLab.DisplayZoom()
        ScopeAutoScaling4.MaxHistory = CType(20UI, UInteger)
        ScopeAutoScalingSpace4.Space = CType(20UI, UInteger)
        ScopeAutoScalingSpace4.Threshold = CType(10UI, UInteger)
        ScopeAutoScaling4.SpaceAbove = ScopeAutoScalingSpace4
        ScopeAutoScalingSpace5.Space = CType(20UI, UInteger)
        ScopeAutoScalingSpace5.Threshold = CType(10UI, UInteger)
        ScopeAutoScaling4.SpaceBelow = ScopeAutoScalingSpace5
        CType(ScopeYAxis3, Mitov.PlotLab.BasicScopeYAxis).AutoScaling = ScopeAutoScaling4
        DisplayTitleLabel3.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        DisplayTitleLabel3.Text = "mm/S^2"
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).AxisLabel = DisplayTitleLabel3
        DisplayViewBackground10.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeYAxis3, Mitov.PlotLab.CustomColorDisplayView).Background = DisplayViewBackground10
        ViewButtonSettings4.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings4.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings4.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings4.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings4.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Button = ViewButtonSettings4
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(ScopeYAxis3, Mitov.PlotLab.BasicScopeYAxis).CursorSettings = DisplayAxisCursorSettings4
        VclPen17.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen17.InternalData = CType(resources.GetObject("VclPen17.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings4.Pen = VclPen17
        DisplayGridDirectionalLinesSettings4.Lines = DisplayGridLineSettings4
        VclPen18.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        VclPen18.InternalData = CType(resources.GetObject("VclPen18.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings5.Pen = VclPen18
        DisplayGridDirectionalLinesSettings4.ZeroLine = DisplayGridLineSettings5
        CType(ScopeYAxis3, Mitov.PlotLab.BasicScopeYAxis).DataView = DisplayGridDirectionalLinesSettings4
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, CType(0, Byte))
        AxisFormat10.Precision = 3
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Format = AxisFormat10
        CType(ScopeYAxis3, Mitov.PlotLab.BasicScopeYAxis).InternalData = CType(resources.GetObject("ScopeYAxis3.InternalData"), Vcl.VclBinaryData)
        TicksStart4.StartFrom = 0.0R
        MajorTicks4.StartFrom = TicksStart4
        MajorTicks4.Step = 10.0R
        CType(ScopeYAxis3, Mitov.PlotLab.TrackingOptionalAxis).MajorTicks = MajorTicks4
        CType(MaxAxisValue4, Mitov.PlotLab.BasicRangedAxisValue).DataValue = 1000.0R
        DisplayOptionalValue133.Enabled = False
        DisplayOptionalValue133.Value = 1000.0R
        DisplayValueRange67.High = DisplayOptionalValue133
        DisplayOptionalValue134.Enabled = False
        DisplayOptionalValue134.Value = -1000.0R
        DisplayValueRange67.Low = DisplayOptionalValue134
        CType(MaxAxisValue4, Mitov.PlotLab.BasicRangedAxisValue).Range = DisplayValueRange67
        BasicAxisValue10.Value = 0.0R
        CType(MaxAxisValue4, Mitov.PlotLab.AxisValue).Tick = BasicAxisValue10
        CType(MaxAxisValue4, Mitov.PlotLab.BasicAxisValue).Value = 1000.0R
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Max = MaxAxisValue4
        CType(AxisValue4, Mitov.PlotLab.BasicRangedAxisValue).DataValue = -1000.0R
        DisplayOptionalValue135.Enabled = False
        DisplayOptionalValue135.Value = 1000.0R
        DisplayValueRange68.High = DisplayOptionalValue135
        DisplayOptionalValue136.Enabled = False
        DisplayOptionalValue136.Value = -1000.0R
        DisplayValueRange68.Low = DisplayOptionalValue136
        CType(AxisValue4, Mitov.PlotLab.BasicRangedAxisValue).Range = DisplayValueRange68
        BasicAxisValue11.Value = 0.0R
        AxisValue4.Tick = BasicAxisValue11
        CType(AxisValue4, Mitov.PlotLab.BasicAxisValue).Value = -1000.0R
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Min = AxisValue4
        CType(ScopeYAxis3, Mitov.PlotLab.TrackingOptionalAxis).MinorTicks = MinorTicks4
        AxisToolBar4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(AxisToolBarButtons4, Mitov.PlotLab.BasicDisplayToolBarButtons).Size = ToolBarButtonSize4
        CType(DisplayToolBarButton4, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage10
        AxisToolBarButtons4.ZoomIn = DisplayToolBarButton4
        CType(DisplayToolBarButton5, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage11
        AxisToolBarButtons4.ZoomOff = DisplayToolBarButton5
        CType(DisplayToolBarButton6, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage12
        AxisToolBarButtons4.ZoomOneDir = DisplayToolBarButton6
        CType(DisplayToolBarButton7, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage13
        AxisToolBarButtons4.ZoomOut = DisplayToolBarButton7
        AxisToolBar4.Buttons = AxisToolBarButtons4
        AxisToolBar4.Cursor = System.Windows.Forms.Cursors.Default
        AxisToolBar4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar4.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar4.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar4.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar4.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar4.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).ToolBar = AxisToolBar4
        CType(ScopeYAxis3, Mitov.PlotLab.TrackingOptionalAxis).TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayViewSize5.Size = CType(100UI, UInteger)
        CType(ScopeYAxis3, Mitov.PlotLab.CustomSizeDisplayView).ViewSize = DisplayViewSize5
        DisplayOptionalValue137.Enabled = False
        DisplayOptionalValue137.Value = 100000000.0R
        DisplayValueRange69.High = DisplayOptionalValue137
        DisplayOptionalValue138.Enabled = True
        DisplayOptionalValue138.Value = 1.0E-07R
        DisplayValueRange69.Low = DisplayOptionalValue138
        DisplayAxisZoom4.Range = DisplayValueRange69
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).Zooming = DisplayAxisZoom4
        CType(ScopeYAxis3, Mitov.PlotLab.DisplayAxis).ZoomPin = StatePin2
        Me.RawTurb.YAxis = ScopeYAxis3
        DisplayZoom2.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.RawTurb, Mitov.PlotLab.BasicDataDisplay).Zooming = DisplayZoom2
        Me.RawComp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeChannel2.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeChannel2.MouseCursor = System.Windows.Forms.Cursors.Default
        CType(ScopeChannel2, Mitov.BasicLab.NamedCollectionItem).Name = "Ch1"
        ScopePoints3.Brush = New Vcl.VclBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)), 0)
        VclPen19.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen19.InternalData = CType(resources.GetObject("VclPen19.InternalData"), Vcl.VclBinaryData)
        ScopePoints3.Pen = VclPen19
        ScopePoints3.Size = CType(3UI, UInteger)
        ScopeChannel2.Points = ScopePoints3
        ScopeChannel2.SizeLimit = CType(0UI, UInteger)
        ScopeChannel2.XAxisIndex = 0
        ScopeChannel2.YAxisIndex = 0
        Me.RawComp.Channels.AddRange(New Mitov.PlotLab.ScopeChannel() {ScopeChannel2})
        DisplayViewBackground11.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeDataView3, Mitov.PlotLab.CustomColorDisplayView).Background = DisplayViewBackground11
        VclPen20.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen20.InternalData = CType(resources.GetObject("VclPen20.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings6.Pen = VclPen20
        ScopeDataView3.Border = DisplayGridLineSettings6
        Me.RawComp.DataView = ScopeDataView3
        ChannelItemHighlighting5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting4.ChannelLinks = ChannelItemHighlighting5
        ChannelItemHighlighting6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DataChartHighlighting4.Channels = ChannelItemHighlighting6
        DisplayItemHighlighting43.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).CursorLinks = DisplayItemHighlighting43
        DisplayItemHighlighting44.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).Cursors = DisplayItemHighlighting44
        DisplayItemHighlighting45.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).Ellipses = DisplayItemHighlighting45
        DisplayItemHighlighting46.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).Labels = DisplayItemHighlighting46
        DisplayItemHighlighting47.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).Markers = DisplayItemHighlighting47
        CType(ChannelMouseHitPoint4, Mitov.PlotLab.DisplayOptionalHighlighting).Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(OptionalLabel55, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, CType(0, Byte))
        ChannelMouseHitPoint4.PointLabel = OptionalLabel55
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).MouseHitPoint = ChannelMouseHitPoint4
        DisplayItemHighlighting48.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DataChartHighlighting4, Mitov.PlotLab.DisplayHighlighting).Zones = DisplayItemHighlighting48
        Me.RawComp.Highlighting = DataChartHighlighting4
        CType(PinList7, OpenWire.Persistent).ConnectionData = CType(resources.GetObject("PinList7.ConnectionData"), OpenWire.PinConnections)
        Me.RawComp.InputPins = PinList7
        CType(Me.RawComp, Mitov.PlotLab.BasicDataDisplay).InternalData = CType(resources.GetObject("RawComp.InternalData"), Vcl.VclBinaryData)
        DisplayViewBackground12.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeLegendView4, Mitov.PlotLab.CustomColorDisplayView).Background = DisplayViewBackground12
        LegendViewButtonSettings4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.Cursor = System.Windows.Forms.Cursors.Default
        LegendViewButtonSettings4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        LegendViewButtonSettings4.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ScopeLegendView4.Buttons = LegendViewButtonSettings4
        CType(DisplayLabel25, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup13, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel25
        CType(LegendGroup13, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView4.ChannelLinks = LegendGroup13
        CType(DisplayLabel26, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup14, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel26
        CType(LegendGroup14, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        ScopeLegendView4.Channels = LegendGroup14
        CType(DisplayLabel27, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup15, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel27
        CType(LegendGroup15, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        CType(ScopeLegendView4, Mitov.PlotLab.DataDisplayLegendView).CursorLinks = LegendGroup15
        CType(DisplayLabel28, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup16, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel28
        CType(LegendGroup16, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        CType(ScopeLegendView4, Mitov.PlotLab.DataDisplayLegendView).Cursors = LegendGroup16
        CType(DisplayLabel29, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup17, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel29
        CType(LegendGroup17, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        CType(ScopeLegendView4, Mitov.PlotLab.DataDisplayLegendView).Ellipses = LegendGroup17
        CType(ScopeLegendView4, Mitov.PlotLab.LegendView).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, CType(0, Byte))
        CType(ScopeLegendView4, Mitov.PlotLab.LegendView).InternalData = CType(resources.GetObject("ScopeLegendView4.InternalData"), Vcl.VclBinaryData)
        CType(DisplayLabel30, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup18, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel30
        CType(LegendGroup18, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        CType(ScopeLegendView4, Mitov.PlotLab.DataDisplayLegendView).Labels = LegendGroup18
        CType(DisplayLabel31, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup19, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel31
        CType(LegendGroup19, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        CType(ScopeLegendView4, Mitov.PlotLab.DataDisplayLegendView).MarkerGroups = LegendGroup19
        DisplayViewSize6.Size = CType(100UI, UInteger)
        CType(ScopeLegendView4, Mitov.PlotLab.CustomSizeDisplayView).ViewSize = DisplayViewSize6
        CType(DisplayLabel32, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(LegendGroup20, Mitov.PlotLab.BasicLegendGroup).Caption = DisplayLabel32
        CType(LegendGroup20, Mitov.PlotLab.BasicLegendGroup).Cursor = System.Windows.Forms.Cursors.Default
        CType(ScopeLegendView4, Mitov.PlotLab.DataDisplayLegendView).Zones = LegendGroup20
        Me.RawComp.Legend = ScopeLegendView4
        Me.RawComp.Location = New System.Drawing.Point(26, 6)
        Me.RawComp.Name = "RawComp"
        CType(Me.RawComp, Mitov.PlotLab.DataDisplay).RefreshInterval = CType(100UI, UInteger)
        Me.RawComp.Size = New System.Drawing.Size(908, 292)
        Me.RawComp.SizeLimit = CType(0UI, UInteger)
        Me.RawComp.TabIndex = 2
        Me.RawComp.Text = "Raw Compressor"
        DisplayViewBackground13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DisplayTitle6, Mitov.PlotLab.CustomColorDisplayView).Background = DisplayViewBackground13
        CType(DisplayTitle6, Mitov.PlotLab.BasicDisplayTitle).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 21, CType(1, Byte))
        CType(DisplayTitle6, Mitov.PlotLab.BasicDisplayTitle).InternalData = CType(resources.GetObject("DisplayTitle6.InternalData"), Vcl.VclBinaryData)
        CType(DisplayTitle6, Mitov.PlotLab.BasicDisplayTitle).Text = "Compressor"
        DisplayViewSize7.Size = CType(100UI, UInteger)
        CType(DisplayTitle6, Mitov.PlotLab.CustomSizeDisplayView).ViewSize = DisplayViewSize7
        Me.RawComp.Title = DisplayTitle6
        DisplayToolBar4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(DisplayToolBarButton8, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage14
        DisplayToolBarButtons4.Copy = DisplayToolBarButton8
        CType(DisplayToolBarButton9, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage15
        DisplayToolBarButtons4.Hold = DisplayToolBarButton9
        CType(DisplayToolBarButton10, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage16
        DisplayToolBarButtons4.PanMode = DisplayToolBarButton10
        CType(DisplayToolBarButton11, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage17
        DisplayToolBarButtons4.Print = DisplayToolBarButton11
        CType(DisplayToolBarButton12, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage18
        DisplayToolBarButtons4.Run = DisplayToolBarButton12
        CType(DisplayToolBarButton13, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage19
        DisplayToolBarButtons4.Save = DisplayToolBarButton13
        CType(DisplayToolBarButton14, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage20
        DisplayToolBarButtons4.Setup = DisplayToolBarButton14
        CType(DisplayToolBarButtons4, Mitov.PlotLab.BasicDisplayToolBarButtons).Size = ToolBarButtonSize5
        CType(DisplayToolBarButton15, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage21
        DisplayToolBarButtons4.XYZoomOn = DisplayToolBarButton15
        CType(DisplayToolBarButton16, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage22
        DisplayToolBarButtons4.ZoomIn = DisplayToolBarButton16
        CType(DisplayToolBarButton17, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage23
        DisplayToolBarButtons4.ZoomMode = DisplayToolBarButton17
        CType(DisplayToolBarButton18, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage24
        DisplayToolBarButtons4.ZoomNext = DisplayToolBarButton18
        CType(DisplayToolBarButton19, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage25
        DisplayToolBarButtons4.ZoomOff = DisplayToolBarButton19
        CType(DisplayToolBarButton20, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage26
        DisplayToolBarButtons4.ZoomOut = DisplayToolBarButton20
        CType(DisplayToolBarButton21, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage27
        DisplayToolBarButtons4.ZoomPrevious = DisplayToolBarButton21
        DisplayToolBar4.Buttons = DisplayToolBarButtons4
        DisplayToolBar4.Cursor = System.Windows.Forms.Cursors.Default
        DisplayToolBar4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar4.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar4.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar4.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar4.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayToolBar4.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ToolBarPosition6.InternalData = CType(resources.GetObject("ToolBarPosition6.InternalData"), Vcl.VclBinaryData)
        DisplayToolBar4.Position = ToolBarPosition6
        Me.RawComp.ToolBar = DisplayToolBar4
        DisplayTrails4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DisplayTrails4.Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, CType(0, Byte))
        DisplayTrails4.Width = CType(1UI, UInteger)
        Me.RawComp.Trails = DisplayTrails4
        CType(DisplayTitleLabel4, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).AxisLabel = DisplayTitleLabel4
        DisplayViewBackground14.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeXAxis4, Mitov.PlotLab.CustomColorDisplayView).Background = DisplayViewBackground14
        ViewButtonSettings5.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings5.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings5.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings5.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings5.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Button = ViewButtonSettings5
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(ScopeXAxis4, Mitov.PlotLab.BasicScopeXAxis).CursorSettings = DisplayAxisCursorSettings5
        VclPen21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen21.InternalData = CType(resources.GetObject("VclPen21.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings7.Pen = VclPen21
        DisplayGridDirectionalLinesSettings5.Lines = DisplayGridLineSettings7
        VclPen22.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        VclPen22.InternalData = CType(resources.GetObject("VclPen22.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings8.Pen = VclPen22
        DisplayGridDirectionalLinesSettings5.ZeroLine = DisplayGridLineSettings8
        CType(ScopeXAxis4, Mitov.PlotLab.BasicScopeXAxis).DataView = DisplayGridDirectionalLinesSettings5
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, CType(0, Byte))
        AxisFormat11.Precision = 3
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Format = AxisFormat11
        CType(ScopeXAxis4, Mitov.PlotLab.BasicScopeXAxis).InternalData = CType(resources.GetObject("ScopeXAxis4.InternalData"), Vcl.VclBinaryData)
        TicksStart5.StartFrom = 0.0R
        MajorTicks5.StartFrom = TicksStart5
        MajorTicks5.Step = 10.0R
        CType(ScopeXAxis4, Mitov.PlotLab.TrackingOptionalAxis).MajorTicks = MajorTicks5
        CType(MaxAxisValue5, Mitov.PlotLab.BasicRangedAxisValue).DataValue = 1024.0R
        DisplayOptionalValue139.Enabled = False
        DisplayOptionalValue139.Value = 1000.0R
        DisplayValueRange70.High = DisplayOptionalValue139
        DisplayOptionalValue140.Enabled = False
        DisplayOptionalValue140.Value = -1000.0R
        DisplayValueRange70.Low = DisplayOptionalValue140
        CType(MaxAxisValue5, Mitov.PlotLab.BasicRangedAxisValue).Range = DisplayValueRange70
        BasicAxisValue12.Value = 1024.0R
        CType(MaxAxisValue5, Mitov.PlotLab.AxisValue).Tick = BasicAxisValue12
        CType(MaxAxisValue5, Mitov.PlotLab.BasicAxisValue).Value = 1024.0R
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Max = MaxAxisValue5
        ScopeMaxSample4.Value = 1024UI
        CType(ScopeXAxis4, Mitov.PlotLab.BasicScopeXAxis).MaxSample = ScopeMaxSample4
        CType(AxisValue5, Mitov.PlotLab.BasicRangedAxisValue).DataValue = 0.0R
        DisplayOptionalValue141.Enabled = False
        DisplayOptionalValue141.Value = 1000.0R
        DisplayValueRange71.High = DisplayOptionalValue141
        DisplayOptionalValue142.Enabled = False
        DisplayOptionalValue142.Value = -1000.0R
        DisplayValueRange71.Low = DisplayOptionalValue142
        CType(AxisValue5, Mitov.PlotLab.BasicRangedAxisValue).Range = DisplayValueRange71
        BasicAxisValue13.Value = 0.0R
        AxisValue5.Tick = BasicAxisValue13
        CType(AxisValue5, Mitov.PlotLab.BasicAxisValue).Value = 0.0R
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Min = AxisValue5
        CType(ScopeXAxis4, Mitov.PlotLab.TrackingOptionalAxis).MinorTicks = MinorTicks5
        AxisToolBar5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(AxisToolBarButtons5, Mitov.PlotLab.BasicDisplayToolBarButtons).Size = ToolBarButtonSize6
        CType(DisplayToolBarButton22, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage28
        AxisToolBarButtons5.ZoomIn = DisplayToolBarButton22
        CType(DisplayToolBarButton23, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage29
        AxisToolBarButtons5.ZoomOff = DisplayToolBarButton23
        CType(DisplayToolBarButton24, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage30
        AxisToolBarButtons5.ZoomOneDir = DisplayToolBarButton24
        CType(DisplayToolBarButton25, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage31
        AxisToolBarButtons5.ZoomOut = DisplayToolBarButton25
        AxisToolBar5.Buttons = AxisToolBarButtons5
        AxisToolBar5.Cursor = System.Windows.Forms.Cursors.Default
        AxisToolBar5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar5.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).ToolBar = AxisToolBar5
        CType(ScopeXAxis4, Mitov.PlotLab.TrackingOptionalAxis).TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeXAxis4, Mitov.PlotLab.BasicScopeXAxis).UnitScale = ScopeXAxisUnitScale4
        DisplayViewSize8.Size = CType(100UI, UInteger)
        CType(ScopeXAxis4, Mitov.PlotLab.CustomSizeDisplayView).ViewSize = DisplayViewSize8
        DisplayOptionalValue143.Enabled = False
        DisplayOptionalValue143.Value = 100000000.0R
        DisplayValueRange72.High = DisplayOptionalValue143
        DisplayOptionalValue144.Enabled = True
        DisplayOptionalValue144.Value = 1.0E-07R
        DisplayValueRange72.Low = DisplayOptionalValue144
        DisplayAxisZoom5.Range = DisplayValueRange72
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).Zooming = DisplayAxisZoom5
        CType(ScopeXAxis4, Mitov.PlotLab.DisplayAxis).ZoomPin = StatePin3
        Me.RawComp.XAxis = ScopeXAxis4
        CType(Me.RawComp, Mitov.PlotLab.DataChart).XInputPins = PinList8
        ScopeAutoScaling5.MaxHistory = CType(20UI, UInteger)
        ScopeAutoScalingSpace6.Space = CType(20UI, UInteger)
        ScopeAutoScalingSpace6.Threshold = CType(10UI, UInteger)
        ScopeAutoScaling5.SpaceAbove = ScopeAutoScalingSpace6
        ScopeAutoScalingSpace7.Space = CType(20UI, UInteger)
        ScopeAutoScalingSpace7.Threshold = CType(10UI, UInteger)
        ScopeAutoScaling5.SpaceBelow = ScopeAutoScalingSpace7
        CType(ScopeYAxis4, Mitov.PlotLab.BasicScopeYAxis).AutoScaling = ScopeAutoScaling5
        CType(DisplayTitleLabel5, Mitov.BasicLab.BasicOptionalLabel).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 13, CType(1, Byte))
        DisplayTitleLabel5.Text = "mm/S^2"
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).AxisLabel = DisplayTitleLabel5
        DisplayViewBackground15.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeYAxis4, Mitov.PlotLab.CustomColorDisplayView).Background = DisplayViewBackground15
        ViewButtonSettings6.Cursor = System.Windows.Forms.Cursors.Default
        ViewButtonSettings6.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings6.MouseDownColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings6.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ViewButtonSettings6.MouseOverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Button = ViewButtonSettings6
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(ScopeYAxis4, Mitov.PlotLab.BasicScopeYAxis).CursorSettings = DisplayAxisCursorSettings6
        VclPen23.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        VclPen23.InternalData = CType(resources.GetObject("VclPen23.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings9.Pen = VclPen23
        DisplayGridDirectionalLinesSettings6.Lines = DisplayGridLineSettings9
        VclPen24.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        VclPen24.InternalData = CType(resources.GetObject("VclPen24.InternalData"), Vcl.VclBinaryData)
        DisplayGridLineSettings10.Pen = VclPen24
        DisplayGridDirectionalLinesSettings6.ZeroLine = DisplayGridLineSettings10
        CType(ScopeYAxis4, Mitov.PlotLab.BasicScopeYAxis).DataView = DisplayGridDirectionalLinesSettings6
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Font = New Vcl.VclFont(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), "Arial", 1, 0, True, 11, CType(0, Byte))
        AxisFormat12.Precision = 3
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Format = AxisFormat12
        CType(ScopeYAxis4, Mitov.PlotLab.BasicScopeYAxis).InternalData = CType(resources.GetObject("ScopeYAxis4.InternalData"), Vcl.VclBinaryData)
        TicksStart6.StartFrom = 0.0R
        MajorTicks6.StartFrom = TicksStart6
        MajorTicks6.Step = 10.0R
        CType(ScopeYAxis4, Mitov.PlotLab.TrackingOptionalAxis).MajorTicks = MajorTicks6
        CType(MaxAxisValue6, Mitov.PlotLab.BasicRangedAxisValue).DataValue = 1000.0R
        DisplayOptionalValue145.Enabled = False
        DisplayOptionalValue145.Value = 1000.0R
        DisplayValueRange73.High = DisplayOptionalValue145
        DisplayOptionalValue146.Enabled = False
        DisplayOptionalValue146.Value = -1000.0R
        DisplayValueRange73.Low = DisplayOptionalValue146
        CType(MaxAxisValue6, Mitov.PlotLab.BasicRangedAxisValue).Range = DisplayValueRange73
        BasicAxisValue14.Value = 0.0R
        CType(MaxAxisValue6, Mitov.PlotLab.AxisValue).Tick = BasicAxisValue14
        CType(MaxAxisValue6, Mitov.PlotLab.BasicAxisValue).Value = 1000.0R
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Max = MaxAxisValue6
        CType(AxisValue6, Mitov.PlotLab.BasicRangedAxisValue).DataValue = -1000.0R
        DisplayOptionalValue147.Enabled = False
        DisplayOptionalValue147.Value = 1000.0R
        DisplayValueRange74.High = DisplayOptionalValue147
        DisplayOptionalValue148.Enabled = False
        DisplayOptionalValue148.Value = -1000.0R
        DisplayValueRange74.Low = DisplayOptionalValue148
        CType(AxisValue6, Mitov.PlotLab.BasicRangedAxisValue).Range = DisplayValueRange74
        BasicAxisValue15.Value = 0.0R
        AxisValue6.Tick = BasicAxisValue15
        CType(AxisValue6, Mitov.PlotLab.BasicAxisValue).Value = -1000.0R
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Min = AxisValue6
        CType(ScopeYAxis4, Mitov.PlotLab.TrackingOptionalAxis).MinorTicks = MinorTicks6
        AxisToolBar6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(AxisToolBarButtons6, Mitov.PlotLab.BasicDisplayToolBarButtons).Size = ToolBarButtonSize7
        CType(DisplayToolBarButton26, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage32
        AxisToolBarButtons6.ZoomIn = DisplayToolBarButton26
        CType(DisplayToolBarButton27, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage33
        AxisToolBarButtons6.ZoomOff = DisplayToolBarButton27
        CType(DisplayToolBarButton28, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage34
        AxisToolBarButtons6.ZoomOneDir = DisplayToolBarButton28
        CType(DisplayToolBarButton29, Mitov.PlotLab.BasicDisplayToolBarButton).Image = DisplayToolBarButtonImage35
        AxisToolBarButtons6.ZoomOut = DisplayToolBarButton29
        AxisToolBar6.Buttons = AxisToolBarButtons6
        AxisToolBar6.Cursor = System.Windows.Forms.Cursors.Default
        AxisToolBar6.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar6.GlyphColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar6.MouseDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar6.MouseDownButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar6.MouseOverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        AxisToolBar6.MouseOverButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).ToolBar = AxisToolBar6
        CType(ScopeYAxis4, Mitov.PlotLab.TrackingOptionalAxis).TrackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DisplayViewSize9.Size = CType(100UI, UInteger)
        CType(ScopeYAxis4, Mitov.PlotLab.CustomSizeDisplayView).ViewSize = DisplayViewSize9
        DisplayOptionalValue149.Enabled = False
        DisplayOptionalValue149.Value = 100000000.0R
        DisplayValueRange75.High = DisplayOptionalValue149
        DisplayOptionalValue150.Enabled = True
        DisplayOptionalValue150.Value = 1.0E-07R
        DisplayValueRange75.Low = DisplayOptionalValue150
        DisplayAxisZoom6.Range = DisplayValueRange75
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).Zooming = DisplayAxisZoom6
        CType(ScopeYAxis4, Mitov.PlotLab.DisplayAxis).ZoomPin = StatePin4
        Me.RawComp.YAxis = ScopeYAxis4
        DisplayZoom3.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.RawComp, Mitov.PlotLab.BasicDataDisplay).Zooming = DisplayZoom3
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(961, 609)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Hardware"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.FreqHigh)
        Me.GroupBox3.Controls.Add(Me.LabelF)
        Me.GroupBox3.Controls.Add(Me.FreqLow)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Raw_Cal)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.RMS_Average)
        Me.GroupBox3.Controls.Add(Me.FFT_Cal)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(17, 189)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(132, 262)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Signal Conditioning"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(18, 101)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(81, 13)
        Me.Label46.TabIndex = 47
        Me.Label46.Text = "Raw Calibration"
        '
        'Raw_Cal
        '
        Me.Raw_Cal.Location = New System.Drawing.Point(19, 118)
        Me.Raw_Cal.Name = "Raw_Cal"
        Me.Raw_Cal.Size = New System.Drawing.Size(65, 20)
        Me.Raw_Cal.TabIndex = 46
        Me.Raw_Cal.Text = "1"
        Me.ToolTip1.SetToolTip(Me.Raw_Cal, "Used to scale RMS scale to match sensors,")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(18, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "RMS Averaging"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(18, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 13)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Spectrum Calibration"
        '
        'RMS_Average
        '
        Me.RMS_Average.Location = New System.Drawing.Point(19, 38)
        Me.RMS_Average.Name = "RMS_Average"
        Me.RMS_Average.Size = New System.Drawing.Size(65, 20)
        Me.RMS_Average.TabIndex = 42
        Me.RMS_Average.Text = "20"
        Me.ToolTip1.SetToolTip(Me.RMS_Average, "Averages RMS vibration values. Higher number averages over larger samples but pro" &
        "vides measurement lag.")
        '
        'FFT_Cal
        '
        Me.FFT_Cal.Location = New System.Drawing.Point(19, 78)
        Me.FFT_Cal.Name = "FFT_Cal"
        Me.FFT_Cal.Size = New System.Drawing.Size(65, 20)
        Me.FFT_Cal.TabIndex = 42
        Me.FFT_Cal.Text = "3.55"
        Me.ToolTip1.SetToolTip(Me.FFT_Cal, "Used to scale FFT scale to match sensors,")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FFTWindow)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.FreqRes)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(17, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 155)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hardware"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "FFT Window"
        '
        'FFTWindow
        '
        Me.FFTWindow.FormattingEnabled = True
        Me.FFTWindow.Items.AddRange(New Object() {"Rect", "FlatTop", "Bartlett", "Blackman", "Hamming", "Hanning", "Kaiser", "CosSum", "None"})
        Me.FFTWindow.Location = New System.Drawing.Point(18, 119)
        Me.FFTWindow.Name = "FFTWindow"
        Me.FFTWindow.Size = New System.Drawing.Size(65, 21)
        Me.FFTWindow.TabIndex = 26
        Me.FFTWindow.Text = "Rect"
        Me.ToolTip1.SetToolTip(Me.FFTWindow, "FFT Window (Default = RECT)")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(17, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Resolution (Hz)"
        '
        'FreqRes
        '
        Me.FreqRes.Location = New System.Drawing.Point(18, 79)
        Me.FreqRes.Name = "FreqRes"
        Me.FreqRes.Size = New System.Drawing.Size(65, 20)
        Me.FreqRes.TabIndex = 24
        Me.FreqRes.Text = "5"
        Me.ToolTip1.SetToolTip(Me.FreqRes, "FFT Resolution (Default = 5)")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(16, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Sample Rate"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"11025", "16000", "22050", "32000", "44100", "48000", "96000", "192000"})
        Me.ComboBox1.Location = New System.Drawing.Point(19, 37)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox1.TabIndex = 23
        Me.ComboBox1.Tag = ""
        Me.ComboBox1.Text = "44100"
    End Sub

End Class
