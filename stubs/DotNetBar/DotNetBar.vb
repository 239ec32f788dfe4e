' Stand-in for the DevComponents DotNetBar control library, which no package registry serves.
' It holds only the members that Form1.Designer.vb uses and rebuilds none of its theming.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class Office2007Form
        Inherits Form

        Public Property EnableGlass As Boolean
    End Class

    Public Enum eStyle
        None
    End Enum

    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    Public Class Highlighter
        Inherits Component

        Public Property ContainerControl As Control
    End Class

End Namespace
