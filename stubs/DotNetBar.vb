' Stand-in for DevComponents.DotNetBar, a commercial UI suite that no registry here serves:
' only what Form1.Designer.vb uses, with no theming engine behind it.
Namespace DevComponents.DotNetBar

    Public Class RibbonForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Enum eStyle
        Office2007VistaGlass
    End Enum

    Public Class StyleManager
        Inherits System.ComponentModel.Component

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerColorTint As System.Drawing.Color
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As System.Drawing.Color, baseColor As System.Drawing.Color)
        End Sub
    End Class

End Namespace
