' Stand-in for the commercial suite's InstrumentLab seven-segment gauge: the value that reaches its
' input pin is shown as a number.

Namespace Mitov.InstrumentLab

    Partial Public Class SegmentGauge
        Implements ISupportInitialize

        Private Current As Double

        Public Sub New(container As IContainer)
            container.Add(Me)
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InputPin.Handler = Sub(data) Value = CDbl(data)
        End Sub

        Public Property Value As Double
            Get
                Return Current
            End Get
            Set(value As Double)
                Current = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' This stub draws the value as plain text with Precision.NumberDigits decimals, unlike
        ''' InstrumentLab's gauge, which draws seven-segment digits.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(Color)
            Using brush As New SolidBrush(Segments.Color), font As New Font(FontFamily.GenericMonospace, Math.Max(6, Height * 0.6F))
                e.Graphics.DrawString(Value.ToString("F" & Precision.NumberDigits), font, brush, 2, 0)
            End Using
        End Sub
    End Class

End Namespace
