' Snapshot: the shown window copied from the screen into Turbine.png in the working folder.
Public Class SnapshotTests

    <Fact>
    Sub SnapshotWritesTheWindowsPixelsThenMeetsMonosShellOpen()
        Using form = OpenForm()
            ' Each new window opens further down and right; this one must lie wholly on the screen.
            form.Location = Point.Empty
            Pump(0.5)
            IO.File.Delete("Turbine.png")
            ' Under Mono, Process.Start of a document raises Win32Exception whatever opener is installed.
            Assert.Throws(Of ComponentModel.Win32Exception)(Sub() form.Button1.PerformClick())

            Using png As New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes("Turbine.png")))
                ' With no window manager, the top-level X window holds just the client area.
                Assert.Equal(form.ClientSize, png.Size)
                Dim label = form.Label9.Location
                Dim pixels = From x In Enumerable.Range(label.X, form.Label9.Width) From y In Enumerable.Range(label.Y, form.Label9.Height) Select png.GetPixel(x, y).ToArgb()
                Assert.Contains(Color.White.ToArgb(), pixels)
                Assert.Contains(Color.Black.ToArgb(), pixels)
                Assert.Equal(Color.Black.ToArgb(), png.GetPixel(png.Width - 5, png.Height - 5).ToArgb())
            End Using
        End Using
    End Sub

End Class
