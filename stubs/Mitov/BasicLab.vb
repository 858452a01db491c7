' Stand-in for the commercial suite's component base: each processing component is made with the
' form's container and, at EndInit, joins its sink pins to what it does with their data.

Namespace Mitov.BasicLab

    Public MustInherit Class BasicComponent
        Inherits Component
        Implements ISupportInitialize

        Protected Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public MustOverride Sub EndInit() Implements ISupportInitialize.EndInit
    End Class

End Namespace
