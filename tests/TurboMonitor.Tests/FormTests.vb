' The main window as the start command opens it, and EXIT.
Public Class FormTests

    <Fact>
    Sub TheFormOpensWithItsTabsAndExitClosesIt()
        Dim form = OpenForm()
        Assert.Equal("TaldeRex TurboScan V1.0 (Beta)", form.Text)
        Assert.Equal({"Spectrum", "WaterFall", "Raw", "Hardware", "Turbine", "Response"}, form.Raw.TabPages.Cast(Of TabPage).Select(Function(page) page.Text).ToArray())
        Assert.Equal({"Control", "Window"}, {form.GroupBox2.Text, form.GroupBox6.Text})

        ' Button5 is EXIT. After a short pump the form must be either disposed or no longer
        ' visible.
        form.Button5.PerformClick()
        Pump(0.2)
        Assert.True(form.IsDisposed OrElse Not form.Visible)
    End Sub

End Class
