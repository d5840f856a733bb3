Imports System.Security.Cryptography.X509Certificates
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports SkinSoft.VisualStyler
Imports Microsoft.Win32
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Deployment.Application
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Repository
Imports Telerik.WinControls.Themes


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Also held as Object and late-bound. It is Nothing until assigned, and a member call on
    ''' it before then throws NullReferenceException.
    ''' </summary>
    Dim WebBrowserHelper As Object
    ''' <summary>
    ''' There is no As clause here, so this compiles only under Option Strict Off. URLString is
    ''' then an Object and every use of it is late-bound. Turning Option Strict On for this file
    ''' stops it compiling.
    ''' </summary>
    Dim URLString

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents wraps the field in a property, so assigning a new instance moves any
    ''' Handles-clause handlers from the old object to the new one. Until a value is assigned, the
    ''' field is Nothing and raises no events. Any code in the same assembly can read or replace it.
    ''' </summary>
    Friend WithEvents ServerLogsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The WebBrowser control hosts the Internet Explorer engine as an ActiveX control.
    ''' Creating it on a thread that is not a single-threaded apartment throws
    ''' ThreadStateException, so it must be created and used on the UI thread.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' The common dialogs report the user's choice through the DialogResult from ShowDialog.
    ''' FileName, Font and Color are meaningful only after OK, because Cancel leaves them at
    ''' their previous values.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' FontDialog.Color reflects the user's pick only when ShowColor is True. Otherwise only Font
    ''' carries the result, and Color stays at whatever was set before the dialog opened.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    ''' <summary>
    ''' ColorDialog.Color is a Color structure, not a reference, so it is never Nothing. Before any
    ''' choice it holds the dialog's initial color, which is Black unless set otherwise.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator takes a slot in its owner's item collection just as a menu item does. Any code
    ''' that reaches menu entries by index has to count it. Its number in the name says nothing
    ''' about where it sits in the menu.
    ''' </summary>
    Friend WithEvents ToolStripSeparator57 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportBookmarksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportBookmarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators are never collapsed automatically. Hiding the menu items on one side of this line
    ''' without also hiding the separator leaves a dangling or doubled divider.
    ''' </summary>
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportHtaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProxyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator66 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MyAppsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutClientToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LaunchClientAppsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator71 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator72 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The jump list categories and tasks declared below belong to this assistant. Jump lists
    ''' appear only on the Windows 7 or later taskbar.
    ''' </summary>
    Friend WithEvents TaskbarAssistant1 As DevExpress.Utils.Taskbar.TaskbarAssistant
    ''' <summary>
    ''' These fields declare categories and tasks side by side. Which task belongs to which category
    ''' is set by adding tasks to a category's collection, not by the field names or their
    ''' numbering.
    ''' </summary>
    Friend WithEvents JumpListCategory1 As DevExpress.Utils.Taskbar.JumpListCategory
    Friend WithEvents JumpListItemTask1 As DevExpress.Utils.Taskbar.JumpListItemTask
    Friend WithEvents JumpListItemTask2 As DevExpress.Utils.Taskbar.JumpListItemTask
    Friend WithEvents JumpListCategory2 As DevExpress.Utils.Taskbar.JumpListCategory
    Friend WithEvents JumpListItemTask3 As DevExpress.Utils.Taskbar.JumpListItemTask
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator74 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FrenchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AlertControl shows each alert in its own small popup window. Each Show call takes an owner
    ''' form plus caption and text, and alerts queue or stack according to the control's settings
    ''' rather than replacing one another.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents JumpListItemTask4 As DevExpress.Utils.Taskbar.JumpListItemTask
    Friend WithEvents JumpListCategory3 As DevExpress.Utils.Taskbar.JumpListCategory
    Friend WithEvents JumpListItemTask6 As DevExpress.Utils.Taskbar.JumpListItemTask
    Friend WithEvents JumpListItemTask5 As DevExpress.Utils.Taskbar.JumpListItemTask
    ''' <summary>
    ''' TransitionManager animates a change to a control only when StartTransition is called before
    ''' the control is modified and EndTransition after it. Changes made outside that pair appear at
    ''' once without animation.
    ''' </summary>
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    ''' <summary>
    ''' WorkspaceManager captures and reapplies the layout of supported controls on the form. A
    ''' layout applied before those controls exist, or after their structure has changed, has
    ''' nothing to match against.
    ''' </summary>
    Friend WithEvents WorkspaceManager1 As DevExpress.Utils.WorkspaceManager
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PopupBlockerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PopupBlockerSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator56 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InternetOptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This name does not follow the ToolStripMenuItem suffix used by the other entries, so a
    ''' search on that suffix will miss it. Items can be added to and removed from its DropDownItems
    ''' at run time like any other menu item.
    ''' </summary>
    Friend WithEvents mnuFavs As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Declared as a ToolStripSeparator despite the menu-item name, so it has no Checked state,
    ''' no DropDownItems and no ShortcutKeys.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The Document of a WebBrowser is Nothing until a navigation has loaded a page. Code that
    ''' reads or changes the page should run from DocumentCompleted, not directly after Navigate
    ''' returns. The same applies to the browser declared at 144.
    ''' </summary>
    Friend WithEvents WebBrowser6 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Telerik theme components make their theme available once they are instantiated. A control
    ''' uses a theme only when its ThemeName matches that theme's name, so a misspelled name
    ''' silently leaves the default look in place.
    ''' </summary>
    Friend WithEvents TelerikMetroTheme1 As Telerik.WinControls.Themes.TelerikMetroTheme
    Friend WithEvents Windows7Theme1 As Telerik.WinControls.Themes.Windows7Theme
    Friend WithEvents HideTabbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadSoundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator68 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SoundSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This menu follows the same pattern as the sound and background menus: a load entry, a
    ''' separator, preset entries, then a default entry. Code that rebuilds or checks one of these
    ''' menus should keep that grouping consistent.
    ''' </summary>
    Friend WithEvents LoadThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator75 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents XboxThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LightThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator76 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents XboxBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CitiesBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DefaultBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator79 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutPluginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' All WebBrowser controls in one process share the WinINet session. Cookies and cached
    ''' credentials set through one browser are visible to the others, and clearing them affects
    ''' every instance.
    ''' </summary>
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents PrivacyPolicyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator80 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TermsAndRulesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator81 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CookieUsageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator82 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like the separators above, this one stays visible even when the items around it are hidden.
    ''' It must be toggled together with its neighbours to keep the menu tidy.
    ''' </summary>
    Friend WithEvents ToolStripSeparator83 As System.Windows.Forms.ToolStripSeparator
End Class
