' Stand-in for the DevExpress WinForms components that the designers use. The editors and tabs
' are real WinForms controls (SearchControl a TextBox, XtraTabControl a TabControl); skins,
' look-and-feel, transitions, alerts, menus and the taskbar jump list are a renderer and a host:
' they keep what is set and draw nothing.

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
    End Class

    Public Class AppearanceObject
        Public Property Font As System.Drawing.Font
        Public Property BackColor As System.Drawing.Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class WorkspaceManager
        Public Property TargetControl As Control
        Public Property TransitionType As Object
    End Class
End Namespace

Namespace DevExpress.Utils.Animation
    Public Class PushTransition
    End Class

    Public Class TransitionManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Taskbar
    Public Class TaskbarAssistant
        Inherits Component

        ''' <summary>
        ''' The categories are only stored in this stub, whereas DevExpress adds them to the
        ''' window's taskbar jump list.
        ''' </summary>
        Public ReadOnly Property JumpListCustomCategories As New List(Of JumpListCategory)
        Public Property ParentControl As Control
    End Class

    Public Class JumpListCategory
        Public Property Caption As String
        Public ReadOnly Property JumpItems As New List(Of JumpListItemTask)
    End Class

    Public Class JumpListItemTask
        Public Property Caption As String
        Public Property IconPath As String
        Public Property Path As String
        Public Property WorkingDirectory As String
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Setting SkinName changes nothing in this stub, whereas in DevExpress it applies that
        ''' skin to the application's DevExpress controls.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Alerter
    ''' <summary>
    ''' This stub never shows an alert, whereas the DevExpress AlertControl displays alert windows.
    ''' </summary>
    Public Class AlertControl
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowHtmlText As Boolean
        Public Property PopupMenu As DevExpress.XtraBars.PopupMenu
        Public Property ShowPinButton As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraBars.Customization
    Public Class CustomizationControl
        Inherits UserControl
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A text box; its Properties take effect on the box when their EndInit runs.</summary>
    Public Class SearchControl
        Inherits TextBox

        Public Sub New()
            Properties = New Repository.RepositoryItemSearchControl(Me)
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemSearchControl
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButton
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ShowDefaultButtonsMode
        [Default]
        Always
        AutoChangeSearchToClear
    End Enum

    Public Class SearchButton
        Inherits Controls.EditorButton
    End Class

    Public Class ClearButton
        Inherits Controls.EditorButton
    End Class

    Public Class MRUButton
        Inherits Controls.EditorButton
    End Class

    Public Class RepositoryItemSearchControl
        Implements ISupportInitialize

        Private ReadOnly owner As SearchControl

        Public Sub New(owner As SearchControl)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public ReadOnly Property Items As New ArrayList
        Public Property ShowDefaultButtonsMode As ShowDefaultButtonsMode
        Public Property AllowAutoApply As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property ShowMRUButton As Boolean
        Public Property Sorted As Boolean
        Public Property SuppressMouseEventOnOuterMouseClick As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Only the font reaches the text box in this stub; BackColor and Buttons are stored
            ' but unused, whereas the DevExpress editor paints its appearance and buttons.
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then owner.Font = Appearance.Font
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Property AllowHtmlDraw As Boolean
        Public Shadows ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        ''' <summary>
        ''' AllowTransition is kept, but this stub never animates a page switch, whereas the
        ''' DevExpress tab control can.
        ''' </summary>
        Public ReadOnly Property Transition As New TabTransition

        Private pendingPage As XtraTabPage

        ''' <summary>The designer sets this before it adds the pages, so EndInit selects it again.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return SelectedTab
            End Get
            Set(value As XtraTabPage)
                pendingPage = value
                If TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If pendingPage IsNot Nothing Then SelectedTabPage = pendingPage
        End Sub
    End Class

    Public Class TabTransition
        Public Property AllowTransition As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public Property AllowTouchScroll As Boolean
        Public Property ShowCloseButton As DevExpress.Utils.DefaultBoolean
    End Class
End Namespace
