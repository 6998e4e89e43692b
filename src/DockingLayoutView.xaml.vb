Imports C1.WPF.Docking

Partial Public Class DockingLayoutView
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' InitializeComponent must run first; named controls stay Nothing until it loads.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


End Class
