' Saves the docking layout as XML to a file relative to the working directory, and restores it
' from there on button clicks.
Imports C1.WPF.Docking

Partial Public Class DockingLayoutView
    Inherits System.Windows.Controls.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Const LayoutFile As String = "DockLayout.xml"

    Private Sub btnSaveLayout_Click(sender As Object, e As RoutedEventArgs) Handles btnSaveLayout.Click
        DockControl.Save().Save(LayoutFile)
    End Sub

    Private Sub btnLoadLayout_Click(sender As Object, e As RoutedEventArgs) Handles btnLoadLayout.Click
        ' Without a saved file, clicking Load does nothing.
        If IO.File.Exists(LayoutFile) Then DockControl.Load(XElement.Load(LayoutFile))
    End Sub

End Class
