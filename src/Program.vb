Module Program
    <STAThread>
    Sub Main()
        Application.Run(New Form2())
    End Sub
End Module
