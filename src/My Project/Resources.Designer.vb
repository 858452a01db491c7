Namespace My.Resources

    ' The project's resources, read from My Project\Resources.resx.
    Friend Module Resources
        Private ReadOnly Manager As New Global.System.Resources.ResourceManager("TurboMonitor.Resources", GetType(Resources).Assembly)

        ' The bearing picture beside the Turbine tab's calculator: not in the resources, so Nothing.
        Friend ReadOnly Property bearing As Bitmap
            Get
                Return CType(Manager.GetObject("bearing"), Bitmap)
            End Get
        End Property
    End Module

End Namespace
