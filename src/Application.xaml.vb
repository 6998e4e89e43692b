''' <summary>
''' Interaction logic for App.xaml
''' </summary>
Partial Public Class Application
    Inherits System.Windows.Application
End Class
