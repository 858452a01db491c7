' Stand-in for the commercial suite's PlotLab displays, a plain stand-in for the plotting: a scope
' draws each channel as a line scaled to its data under its title, a waterfall draws its latest
' spectra as rows of levels, newest on top. No zoom, toolbar, axes or legend.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Namespace Mitov.PlotLab

    Partial Public Class BasicDataDisplay
        Implements ISupportInitialize

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The points of one channel of a scope.
    Public Class ChannelData
        Private ReadOnly X As New List(Of Double)
        Private ReadOnly Y As New List(Of Double)

        Public Sub Clear()
            X.Clear()
            Y.Clear()
        End Sub

        Public Function GetDrawSize() As Integer
            Return Y.Count
        End Function

        Public Function GetDrawXData(index As Integer) As Double
            Return X(index)
        End Function

        Public Function GetDrawYData(index As Integer) As Double
            Return Y(index)
        End Function

        ' A buffer replaces the points, at X = 0 to n - 1.
        Friend Sub Replace(values As Double())
            Clear()
            For i = 0 To values.Length - 1
                X.Add(i)
            Next
            Y.AddRange(values)
        End Sub

        ' A single value is added after the last point.
        Friend Sub Append(value As Double)
            X.Add(If(X.Count = 0, 0, X(X.Count - 1) + 1))
            Y.Add(value)
        End Sub
    End Class

    Partial Public Class ScopeChannel
        Public ReadOnly Property Data As New ChannelData()
    End Class

    Partial Public Class Scope
        Public ReadOnly Property Channels As New List(Of ScopeChannel)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Overrides Sub EndInit()
            InputPins.Handler = AddressOf Plot
        End Sub

        Private Sub Plot(index As Integer, data As Object)
            If TypeOf data Is Mitov.SignalLab.RealBuffer Then
                Channels(index).Data.Replace(DirectCast(data, Mitov.SignalLab.RealBuffer).Data)
            Else
                Channels(index).Data.Append(CDbl(data))
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            e.Graphics.DrawString(Title?.Text, Font, Brushes.White, 4, 2)
            Dim area As New RectangleF(4, 20, Width - 8, Height - 24)
            For Each channel In Channels
                Dim data = channel.Data
                Dim n = data.GetDrawSize()
                If n < 2 Then Continue For
                Dim xs = Enumerable.Range(0, n).Select(Function(i) data.GetDrawXData(i)).ToArray()
                Dim ys = Enumerable.Range(0, n).Select(Function(i) data.GetDrawYData(i)).ToArray()
                Dim xMin = xs.Min(), yMin = ys.Min()
                Dim xSpan = Math.Max(xs.Max() - xMin, 1.0E-300), ySpan = Math.Max(ys.Max() - yMin, 1.0E-300)
                Dim points = Enumerable.Range(0, n).Select(Function(i) New PointF(CSng(area.Left + (xs(i) - xMin) / xSpan * area.Width), CSng(area.Bottom - (ys(i) - yMin) / ySpan * area.Height))).ToArray()
                Using pen As New Pen(channel.Color)
                    e.Graphics.DrawLines(pen, points)
                End Using
            Next
        End Sub
    End Class

    Partial Public Class Waterfall
        ' How many of the latest spectra it keeps, each drawn as a band of the display's height.
        Private Const Depth As Integer = 64
        Private ReadOnly Rows As New List(Of Double())

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Overrides Sub EndInit()
            InputPin.Handler = AddressOf AddRow
        End Sub

        Private Sub AddRow(data As Object)
            Rows.Insert(0, DirectCast(data, Mitov.SignalLab.RealBuffer).Data)
            If Rows.Count > Depth Then Rows.RemoveAt(Depth)
            Invalidate()
        End Sub

        ' Each pixel of a row shows the largest level of the points under it, black to red to yellow.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            If Rows.Count = 0 OrElse Width < 1 Then Return
            Dim top = Rows.Max(Function(row) row.Max())
            Dim pixels(Width * Rows.Count - 1) As Integer
            For r = 0 To Rows.Count - 1
                Dim row = Rows(r)
                For x = 0 To Width - 1
                    Dim first = x * row.Length \ Width, level = row(first)
                    For i = first + 1 To (x + 1) * row.Length \ Width - 1
                        level = Math.Max(level, row(i))
                    Next
                    level = If(top > 0, level / top, 0)
                    pixels(r * Width + x) = Color.FromArgb(CInt(255 * level), CInt(255 * level * level), 0).ToArgb()
                Next
            Next
            Using image As New Bitmap(Width, Rows.Count, PixelFormat.Format32bppArgb)
                Dim bits = image.LockBits(New Rectangle(0, 0, Width, Rows.Count), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
                Marshal.Copy(pixels, 0, bits.Scan0, pixels.Length)
                image.UnlockBits(bits)
                e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
                e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
                e.Graphics.DrawImage(image, New Rectangle(0, 0, Width, Rows.Count * Math.Max(1, Height \ Depth)))
            End Using
        End Sub
    End Class

    Partial Public Class ExternalWaterfallElement
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Owner As Object

        Public Sub New(owner As Object, visible As Boolean)
            Me.Owner = owner
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The last of the suite's parts that the form builds: the form's pins are joined here.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OpenWire.PinConnections.Connect(Owner)
        End Sub
    End Class

End Namespace
