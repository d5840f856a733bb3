' Stand-in for the Telerik WinForms controls that the designers use. RadButton is a plain
' Button that keeps its ThemeName; the themes are a renderer and draw nothing here.

Namespace Telerik.WinControls.UI
    Public Class RadButton
        Inherits Button
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Telerik.WinControls.Themes
    Public Class TelerikMetroTheme
        Inherits Component
    End Class

    Public Class Windows7Theme
        Inherits Component
    End Class
End Namespace
