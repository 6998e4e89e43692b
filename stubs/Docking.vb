' Stand-in for the docking library, which no registry here serves: plain WPF panels and tabs that
' show the dock groups side by side, with no drag-and-drop docking and no floating windows.
<Assembly: XmlnsDefinition("http://schemas.componentone.com/winfx/2006/xaml", "C1.WPF.Docking")>

Namespace Docking

    ''' <summary>
    ''' Shows its dock groups side by side.
    ''' </summary>
    Public Class C1DockControl
        Inherits UniformGrid

        Public Sub New()
            Rows = 1
        End Sub
    End Class

    Public Class C1DockGroup
        Inherits UniformGrid
    End Class

    Public Class C1DockTabControl
        Inherits TabControl

        Public Property Dock As Dock
    End Class

    Public Class C1DockTabItem
        Inherits TabItem
    End Class
End Namespace
