' Stand-in for DevComponents DotNetBar: the form, the style manager and the ribbon, each on its
' Windows Forms class, holding what the designers set on them.

Public Class StyleManager
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property ManagerStyle As eStyle
    Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
End Class

' The ribbon of the main window; its ProductName and ProductVersion are this assembly's.
Public Class RibbonControl
    Inherits ContainerControl
End Class

Namespace Metro

    Public Class MetroForm
        Inherits Form

        Public Property EnableGlass As Boolean
    End Class

End Namespace

Namespace Metro.ColorTables

    Public Class MetroColorGeneratorParameters

        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public ReadOnly Property CanvasColor As Color
        Public ReadOnly Property BaseColor As Color
    End Class

End Namespace
