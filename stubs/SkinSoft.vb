' Stand-in for the SkinSoft VisualStyler skinning component. It keeps what the designer sets and
' draws nothing: LoadVisualStyle loads no skin, and the License value is kept, not checked.

Namespace SkinSoft.VisualStyler
    Public Enum ShadowStyle
        None
        DropShadow
    End Enum

    Public Enum TargetControls
        All
        Custom
    End Enum

    Public Enum ToolStripRenderStyle
        Professional
        Custom
    End Enum

    Public Class VisualStyler
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property HookVisualStyles As Boolean
        Public Property HostForm As Form
        Public Property License As Object
        Public Property ShadowStyle As ShadowStyle
        Public Property TargetControls As TargetControls
        Public Property ToolStripStyle As ToolStripRenderStyle
        Public Property VisualStyle As String

        Public Sub LoadVisualStyle(fileName As String)
            VisualStyle = fileName
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
