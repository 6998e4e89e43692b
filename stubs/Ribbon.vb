' Stand-in for the ribbon library, which no registry here serves: a plain WPF button.
<Assembly: XmlnsDefinition("http://schemas.componentone.com/winfx/2006/xaml", "C1.WPF.Ribbon")>

Namespace Ribbon

    ''' <summary>
    ''' A button that shows its Label; Click is the button's own.
    ''' </summary>
    Public Class C1ButtonTool
        Inherits Button

        Public Property Label As String
            Get
                Return CStr(Content)
            End Get
            Set(value As String)
                Content = value
            End Set
        End Property
    End Class
End Namespace
