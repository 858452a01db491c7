' Stand-in for the commercial component suite's Mitov.PlotLab types: plain property holders that the
' designer code sets. Generated from the properties the form's designer files assign.

Namespace Mitov.PlotLab

    Partial Public Class AxisDisplayLevelView
        Inherits Mitov.PlotLab.BasicLevelDisplayLevelView
        Public Property Axis As Mitov.PlotLab.LevelAxis
    End Class

    Partial Public Class AxisFormat
        Public Property Precision As Byte
    End Class

    Partial Public Class AxisToolBar
        Inherits Mitov.PlotLab.BasicDisplayToolBar
        Public Property Buttons As Mitov.PlotLab.AxisToolBarButtons
    End Class

    Partial Public Class AxisToolBarButtons
        Inherits Mitov.PlotLab.BasicDisplayToolBarButtons
        Public Property ZoomIn As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomOff As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomOneDir As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomOut As Mitov.PlotLab.DisplayToolBarButton
    End Class

    Partial Public Class AxisValue
        Inherits Mitov.PlotLab.BasicRangedAxisValue
        Public Property Tick As Mitov.PlotLab.BasicAxisValue
    End Class

    Partial Public Class BasicAxisValue
        Public Property Value As Double
    End Class

    Partial Public Class BasicDataDisplay
        Inherits System.Windows.Forms.Control
        Public Property InternalData As Vcl.VclBinaryData
        Public Property Zooming As Mitov.PlotLab.DisplayZoom
    End Class

    Partial Public Class BasicDisplayTitle
        Inherits Mitov.PlotLab.CustomSizeDisplayView
        Public Property Font As Vcl.VclFont
        Public Property InternalData As Vcl.VclBinaryData
        Public Property Text As String
    End Class

    Partial Public Class BasicDisplayToolBar
        Public Property BorderColor As System.Drawing.Color
        Public Property ButtonColor As System.Drawing.Color
        Public Property Cursor As System.Windows.Forms.Cursor
        Public Property DisabledColor As System.Drawing.Color
        Public Property GlyphColor As System.Drawing.Color
        Public Property MouseDownBorderColor As System.Drawing.Color
        Public Property MouseDownButtonColor As System.Drawing.Color
        Public Property MouseOverBorderColor As System.Drawing.Color
        Public Property MouseOverButtonColor As System.Drawing.Color
    End Class

    Partial Public Class BasicDisplayToolBarButton
        Public Property Image As Mitov.PlotLab.DisplayToolBarButtonImage
    End Class

    Partial Public Class BasicDisplayToolBarButtons
        Public Property Size As Mitov.PlotLab.ToolBarButtonSize
    End Class

    Partial Public Class BasicDisplayXAxis
        Inherits Mitov.PlotLab.DisplayAxis
        Public Property InternalData As Vcl.VclBinaryData
    End Class

    Partial Public Class BasicLegendGroup
        Public Property Caption As Mitov.PlotLab.DisplayLabel
        Public Property Cursor As System.Windows.Forms.Cursor
    End Class

    Partial Public Class BasicLevelAxis
        Public Property Color As System.Drawing.Color
        Public Property Font As Vcl.VclFont
    End Class

    Partial Public Class BasicLevelDisplayLevelView
        Inherits Mitov.PlotLab.DisplayLevelView
        Public Property InternalData As Vcl.VclBinaryData
    End Class

    Partial Public Class BasicRangedAxisValue
        Inherits Mitov.PlotLab.BasicAxisValue
        Public Property DataValue As Double
        Public Property Range As Mitov.PlotLab.DisplayValueRange
    End Class

    Partial Public Class BasicScopeXAxis
        Inherits Mitov.PlotLab.DisplayAxis
        Public Property CursorSettings As Mitov.PlotLab.DisplayAxisCursorSettings
        Public Property DataView As Mitov.PlotLab.DisplayGridDirectionalLinesSettings
        Public Property InternalData As Vcl.VclBinaryData
        Public Property MaxSample As Mitov.PlotLab.ScopeMaxSample
        Public Property UnitScale As Mitov.PlotLab.ScopeXAxisUnitScale
    End Class

    Partial Public Class BasicScopeYAxis
        Inherits Mitov.PlotLab.DisplayAxis
        Public Property AutoScaling As Mitov.PlotLab.ScopeAutoScaling
        Public Property CursorSettings As Mitov.PlotLab.DisplayAxisCursorSettings
        Public Property DataView As Mitov.PlotLab.DisplayGridDirectionalLinesSettings
        Public Property InternalData As Vcl.VclBinaryData
    End Class

    Partial Public Class BasicViewButtonSettings
        Public Property Cursor As System.Windows.Forms.Cursor
        Public Property MouseDownBorderColor As System.Drawing.Color
        Public Property MouseDownColor As System.Drawing.Color
        Public Property MouseOverBorderColor As System.Drawing.Color
        Public Property MouseOverColor As System.Drawing.Color
    End Class

    Partial Public Class BasicWaterfall
        Inherits Mitov.PlotLab.DataDisplay
        Public Property Highlighting As Mitov.PlotLab.DisplayHighlighting
        Public Property Legend As Mitov.PlotLab.WaterfallLegendView
        Public Property XAxis As Mitov.PlotLab.WaterfallXAxis
        Public Property YAxis As Mitov.PlotLab.WaterfallYAxis
    End Class

    Partial Public Class ChannelItemHighlighting
        Inherits Mitov.PlotLab.DisplayItemHighlighting
    End Class

    Partial Public Class ChannelMouseHitPoint
        Inherits Mitov.PlotLab.DisplayOptionalHighlighting
        Public Property PointLabel As Mitov.BasicLab.OptionalLabel
    End Class

    Partial Public Class CustomColorDisplayView
        Public Property Background As Mitov.PlotLab.DisplayViewBackground
    End Class

    Partial Public Class CustomSizeDisplayView
        Inherits Mitov.PlotLab.CustomColorDisplayView
        Public Property ViewSize As Mitov.PlotLab.DisplayViewSize
    End Class

    Partial Public Class DataChart
        Inherits Mitov.PlotLab.DataDisplay
        Public Property Highlighting As Mitov.PlotLab.DataChartHighlighting
        Public Property InputPins As OpenWire.Proxy.PinList
        Public Property XInputPins As OpenWire.Proxy.PinList
    End Class

    Partial Public Class DataChartHighlighting
        Inherits Mitov.PlotLab.DisplayHighlighting
        Public Property ChannelLinks As Mitov.PlotLab.ChannelItemHighlighting
        Public Property Channels As Mitov.PlotLab.ChannelItemHighlighting
    End Class

    Partial Public Class DataDisplay
        Inherits Mitov.PlotLab.BasicDataDisplay
        ''' <summary>
        ''' The stub's Scope and Waterfall call Invalidate on every value they receive, so nothing
        ''' in their drawing follows this setting, whereas in PlotLab this interval paces how often
        ''' the display refreshes.
        ''' </summary>
        Public Property RefreshInterval As UInteger
        Public Property Title As Mitov.PlotLab.DisplayTitle
        Public Property ToolBar As Mitov.PlotLab.DisplayToolBar
        Public Property Trails As Mitov.PlotLab.DisplayTrails
    End Class

    Partial Public Class DataDisplayLegendView
        Inherits Mitov.PlotLab.LegendView
        Public Property CursorLinks As Mitov.PlotLab.LegendGroup
        Public Property Cursors As Mitov.PlotLab.LegendGroup
        Public Property Ellipses As Mitov.PlotLab.LegendGroup
        Public Property Labels As Mitov.PlotLab.LegendGroup
        Public Property MarkerGroups As Mitov.PlotLab.LegendGroup
        Public Property Zones As Mitov.PlotLab.LegendGroup
    End Class

    Partial Public Class DisplayAxis
        Inherits Mitov.PlotLab.TrackingOptionalAxis
        Public Property AxisLabel As Mitov.PlotLab.DisplayTitleLabel
        Public Property Button As Mitov.PlotLab.ViewButtonSettings
        Public Property Color As System.Drawing.Color
        Public Property Font As Vcl.VclFont
        Public Property Format As Mitov.PlotLab.AxisFormat
        Public Property Max As Mitov.PlotLab.MaxAxisValue
        Public Property Min As Mitov.PlotLab.AxisValue
        Public Property ToolBar As Mitov.PlotLab.AxisToolBar
        Public Property ZoomPin As OpenWire.Proxy.StatePin
        Public Property Zooming As Mitov.PlotLab.DisplayAxisZoom
    End Class

    Partial Public Class DisplayAxisCursorSettings
    End Class

    Partial Public Class DisplayAxisZoom
        Public Property Range As Mitov.PlotLab.DisplayValueRange
    End Class

    Partial Public Class DisplayChannel
        Inherits Mitov.BasicLab.NamedCollectionItem
        Public Property Color As System.Drawing.Color
        Public Property MouseCursor As System.Windows.Forms.Cursor
        Public Property Points As Mitov.PlotLab.ScopePoints
        Public Property XAxisIndex As Byte
        Public Property YAxisIndex As Byte
    End Class

    Partial Public Class DisplayGridDirectionalLinesSettings
        Public Property Lines As Mitov.PlotLab.DisplayGridLineSettings
        Public Property ZeroLine As Mitov.PlotLab.DisplayGridLineSettings
    End Class

    Partial Public Class DisplayGridLineSettings
        Public Property Pen As Vcl.VclPen
    End Class

    Partial Public Class DisplayHighlighting
        Public Property CursorLinks As Mitov.PlotLab.DisplayItemHighlighting
        Public Property Cursors As Mitov.PlotLab.DisplayItemHighlighting
        Public Property Ellipses As Mitov.PlotLab.DisplayItemHighlighting
        Public Property Labels As Mitov.PlotLab.DisplayItemHighlighting
        Public Property Markers As Mitov.PlotLab.DisplayItemHighlighting
        Public Property MouseHitPoint As Mitov.PlotLab.ChannelMouseHitPoint
        Public Property Zones As Mitov.PlotLab.DisplayItemHighlighting
    End Class

    Partial Public Class DisplayItemHighlighting
        Public Property Color As System.Drawing.Color
    End Class

    Partial Public Class DisplayLabel
        Inherits Mitov.BasicLab.BasicOptionalLabel
    End Class

    Partial Public Class DisplayLevelView
        Inherits Mitov.PlotLab.TrackingOptionalAxis
        Public Property LevelLabel As Mitov.PlotLab.LevelDisplayLabel
    End Class

    Partial Public Class DisplayOptionalHighlighting
        Public Property Color As System.Drawing.Color
    End Class

    Partial Public Class DisplayOptionalValue
        Public Property Enabled As Boolean
        Public Property Value As Double
    End Class

    Partial Public Class DisplayTitle
        Inherits Mitov.PlotLab.BasicDisplayTitle
    End Class

    Partial Public Class DisplayTitleLabel
        Inherits Mitov.BasicLab.BasicOptionalLabel
        Public Property Text As String
    End Class

    Partial Public Class DisplayToolBar
        Inherits Mitov.PlotLab.BasicDisplayToolBar
        Public Property Buttons As Mitov.PlotLab.DisplayToolBarButtons
        Public Property Position As Mitov.PlotLab.ToolBarPosition
    End Class

    Partial Public Class DisplayToolBarButton
        Inherits Mitov.PlotLab.BasicDisplayToolBarButton
    End Class

    Partial Public Class DisplayToolBarButtonImage
    End Class

    Partial Public Class DisplayToolBarButtons
        Inherits Mitov.PlotLab.BasicDisplayToolBarButtons
        Public Property Copy As Mitov.PlotLab.DisplayToolBarButton
        Public Property Hold As Mitov.PlotLab.DisplayToolBarButton
        Public Property PanMode As Mitov.PlotLab.DisplayToolBarButton
        Public Property Print As Mitov.PlotLab.DisplayToolBarButton
        Public Property Run As Mitov.PlotLab.DisplayToolBarButton
        Public Property Save As Mitov.PlotLab.DisplayToolBarButton
        Public Property Setup As Mitov.PlotLab.DisplayToolBarButton
        Public Property XYZoomOn As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomIn As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomMode As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomNext As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomOff As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomOut As Mitov.PlotLab.DisplayToolBarButton
        Public Property ZoomPrevious As Mitov.PlotLab.DisplayToolBarButton
    End Class

    Partial Public Class DisplayTrails
        Public Property Color As System.Drawing.Color
        Public Property Font As Vcl.VclFont
        Public Property Width As UInteger
    End Class

    Partial Public Class DisplayValueRange
        Public Property High As Mitov.PlotLab.DisplayOptionalValue
        Public Property Low As Mitov.PlotLab.DisplayOptionalValue
    End Class

    Partial Public Class DisplayViewBackground
        Public Property Color As System.Drawing.Color
    End Class

    Partial Public Class DisplayViewSize
        Public Property Size As UInteger
    End Class

    Partial Public Class DisplayZoom
        Public Property SelectionColor As System.Drawing.Color
    End Class

    Partial Public Class ExternalWaterfallElement
        Public Property BackColor As System.Drawing.Color
        Public Property DataView As Mitov.PlotLab.WaterfallDataView
        Public Property Highlighting As Mitov.PlotLab.DisplayHighlighting
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property Legend As Mitov.PlotLab.WaterfallLegendView
        Public Property Levels As Mitov.PlotLab.WaterfallDisplayLevelView
        Public Property Location As System.Drawing.Point
        Public Property Name As String
        Public Property Position As Mitov.BasicLab.ElementOffsets
        Public Property RefreshInterval As UInteger
        Public Property Size As Mitov.BasicLab.Element2DSize
        Public Property TabIndex As Integer
        Public Property Text As String
        Public Property Title As Mitov.PlotLab.DisplayTitle
        Public Property ToolBar As Mitov.PlotLab.DisplayToolBar
        Public Property Trails As Mitov.PlotLab.DisplayTrails
        Public Property XAxis As Mitov.PlotLab.WaterfallXAxis
        Public Property YAxis As Mitov.PlotLab.WaterfallYAxis
        Public Property Zooming As Mitov.PlotLab.DisplayZoom
    End Class

    Partial Public Class LegendGroup
        Inherits Mitov.PlotLab.BasicLegendGroup
    End Class

    Partial Public Class LegendView
        Inherits Mitov.PlotLab.CustomSizeDisplayView
        Public Property Buttons As Mitov.PlotLab.LegendViewButtonSettings
        Public Property Font As Vcl.VclFont
        Public Property InternalData As Vcl.VclBinaryData
    End Class

    Partial Public Class LegendViewButtonSettings
        Inherits Mitov.PlotLab.BasicViewButtonSettings
        Public Property BorderColor As System.Drawing.Color
        Public Property ButtonColor As System.Drawing.Color
        Public Property DisabledColor As System.Drawing.Color
        Public Property GlyphColor As System.Drawing.Color
    End Class

    Partial Public Class LevelAxis
        Inherits Mitov.PlotLab.BasicLevelAxis
        Public Property Max As Double
        Public Property Min As Double
    End Class

    Partial Public Class LevelDisplayLabel
        Inherits Mitov.BasicLab.BasicOptionalLabel
    End Class

    Partial Public Class MajorTicks
        Public Property StartFrom As Mitov.PlotLab.TicksStart
        Public Property [Step] As Double
    End Class

    Partial Public Class MaxAxisValue
        Inherits Mitov.PlotLab.AxisValue
    End Class

    Partial Public Class MinorTicks
    End Class

    Partial Public Class Scope
        Inherits Mitov.PlotLab.DataChart
        Public Property DataView As Mitov.PlotLab.ScopeDataView
        Public Property Legend As Mitov.PlotLab.ScopeLegendView
        ''' <summary>
        ''' The stub's Scope appends each single received value to its channel with no cap, so its
        ''' points keep growing, whereas in PlotLab the scope keeps at most this many samples per
        ''' channel.
        ''' </summary>
        Public Property SizeLimit As UInteger
        Public Property XAxis As Mitov.PlotLab.ScopeXAxis
        Public Property YAxis As Mitov.PlotLab.ScopeYAxis
    End Class

    Partial Public Class ScopeAutoScaling
        Public Property MaxHistory As UInteger
        Public Property SpaceAbove As Mitov.PlotLab.ScopeAutoScalingSpace
        Public Property SpaceBelow As Mitov.PlotLab.ScopeAutoScalingSpace
    End Class

    Partial Public Class ScopeAutoScalingSpace
        Public Property Space As UInteger
        Public Property Threshold As UInteger
    End Class

    Partial Public Class ScopeChannel
        Inherits Mitov.PlotLab.DisplayChannel
        Public Property SizeLimit As UInteger
    End Class

    Partial Public Class ScopeDataView
        Inherits Mitov.PlotLab.CustomColorDisplayView
        Public Property Border As Mitov.PlotLab.DisplayGridLineSettings
    End Class

    Partial Public Class ScopeLegendView
        Inherits Mitov.PlotLab.DataDisplayLegendView
        Public Property ChannelLinks As Mitov.PlotLab.LegendGroup
        Public Property Channels As Mitov.PlotLab.LegendGroup
    End Class

    Partial Public Class ScopeMaxSample
        Public Property Value As UInteger
    End Class

    Partial Public Class ScopePoints
        Public Property Brush As Vcl.VclBrush
        Public Property Pen As Vcl.VclPen
        Public Property Size As UInteger
    End Class

    Partial Public Class ScopeXAxis
        Inherits Mitov.PlotLab.BasicScopeXAxis
    End Class

    Partial Public Class ScopeXAxisUnitScale
    End Class

    Partial Public Class ScopeYAxis
        Inherits Mitov.PlotLab.BasicScopeYAxis
    End Class

    Partial Public Class TicksStart
        Public Property StartFrom As Double
    End Class

    Partial Public Class ToolBarButtonSize
    End Class

    Partial Public Class ToolBarPosition
        Public Property InternalData As Vcl.VclBinaryData
    End Class

    Partial Public Class TrackingOptionalAxis
        Inherits Mitov.PlotLab.CustomSizeDisplayView
        Public Property MajorTicks As Mitov.PlotLab.MajorTicks
        Public Property MinorTicks As Mitov.PlotLab.MinorTicks
        Public Property TrackColor As System.Drawing.Color
    End Class

    Partial Public Class ViewButtonSettings
        Inherits Mitov.PlotLab.BasicViewButtonSettings
    End Class

    Partial Public Class Waterfall
        Inherits Mitov.PlotLab.BasicWaterfall
        Public Property DataView As Mitov.PlotLab.WaterfallDataView
        Public Property InputPin As OpenWire.Proxy.SinkPin
        Public Property Levels As Mitov.PlotLab.WaterfallDisplayLevelView
    End Class

    Partial Public Class WaterfallDataView
    End Class

    Partial Public Class WaterfallDisplayLevelView
        Inherits Mitov.PlotLab.AxisDisplayLevelView
        Public Property Button As Mitov.PlotLab.ViewButtonSettings
    End Class

    Partial Public Class WaterfallLegendView
        Inherits Mitov.PlotLab.DataDisplayLegendView
    End Class

    Partial Public Class WaterfallXAxis
        Inherits Mitov.PlotLab.BasicDisplayXAxis
    End Class

    Partial Public Class WaterfallYAxis
        Inherits Mitov.PlotLab.DisplayAxis
        Public Property InternalData As Vcl.VclBinaryData
    End Class

End Namespace
