' Stand-in for the docking library, which no registry here serves: plain WPF panels and tabs that
' show the dock groups side by side, with no drag-and-drop docking and no floating windows.
<Assembly: XmlnsDefinition("http://schemas.componentone.com/winfx/2006/xaml", "C1.WPF.Docking")>

Namespace Docking

    ''' <summary>
    ''' Shows its dock groups side by side, and saves and loads where their tab items stand.
    ''' </summary>
    Public Class C1DockControl
        Inherits UniformGrid

        Public Sub New()
            Rows = 1
        End Sub

        ''' <summary>
        ''' Records each dock group, its tab controls (name, Dock, selected tab) and their tab items by name, in order.
        ''' </summary>
        Public Function Save() As XElement
            Return <Layout><%= From g In Children.OfType(Of C1DockGroup)() Select
                    <Group Name=<%= g.Name %>><%= From t In g.Children.OfType(Of C1DockTabControl)() Select
                        <TabControl Name=<%= t.Name %> Dock=<%= t.Dock %> Selected=<%= t.SelectedIndex %>>
                            <%= From i In t.Items.OfType(Of C1DockTabItem)() Select <Item Name=<%= i.Name %>/> %>
                        </TabControl> %></Group> %></Layout>
        End Function

        ''' <summary>
        ''' Moves the named tab items into the tab controls that elem records, in that order, and sets Dock and the selected tab back.
        ''' </summary>
        Public Sub Load(elem As XElement)
            Dim tabs = Children.OfType(Of C1DockGroup)().SelectMany(Function(g) g.Children.OfType(Of C1DockTabControl)()).ToDictionary(Function(t) t.Name)
            Dim items = tabs.Values.SelectMany(Function(t) t.Items.OfType(Of C1DockTabItem)()).ToDictionary(Function(i) i.Name)
            For Each t In tabs.Values
                t.Items.Clear()
            Next
            For Each x In elem...<TabControl>
                Dim t = tabs(x.@Name)
                For Each i In x.<Item>
                    t.Items.Add(items(i.@Name))
                Next
                t.Dock = [Enum].Parse(Of Dock)(x.@Dock)
                t.SelectedIndex = CInt(x.@Selected)
            Next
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
