''' <summary>
''' Turns on visual styles, then runs Form2 until it closes.
''' </summary>
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New Form2())
    End Sub
End Module
