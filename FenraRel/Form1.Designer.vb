Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim PushTransition5 As DevExpress.Utils.Animation.PushTransition = New DevExpress.Utils.Animation.PushTransition()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomizeMainbarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomizeToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportBookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator59 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator62 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportHtaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator83 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideMainbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideTabbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadSoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator68 = New System.Windows.Forms.ToolStripSeparator()
        Me.SoundSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator75 = New System.Windows.Forms.ToolStripSeparator()
        Me.XboxThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LightThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator76 = New System.Windows.Forms.ToolStripSeparator()
        Me.DefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator77 = New System.Windows.Forms.ToolStripSeparator()
        Me.XboxBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CitiesBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator78 = New System.Windows.Forms.ToolStripSeparator()
        Me.DefaultBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator79 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutPluginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator65 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyAppsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutClientToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator()
        Me.LaunchClientAppsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator63 = New System.Windows.Forms.ToolStripSeparator()
        Me.LaunchDownloadManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator66 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProxyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.GamesSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator()
        Me.UsersLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator()
        Me.ServerLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChatSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.MembersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFavs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewFriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.MultiplayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.SteamAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteamLibaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SteamFriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SteamSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PopupBlockerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurnOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.PopupBlockerSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator()
        Me.InternetOptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSecInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnViewSource = New System.Windows.Forms.ToolStripMenuItem()
        Me.BookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator74 = New System.Windows.Forms.ToolStripSeparator()
        Me.FrenchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator71 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminLoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdminStuffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator()
        Me.SteamWorkshopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.TermsAndRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator80 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetMoreModsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMoreMapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMoreAssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.DownloadCentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadSteamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator()
        Me.DownloadPhotoshopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoginToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginWithToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyAccountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyMediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CookieUsageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator82 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrivacyPolicyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator81 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomizeMainbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator72 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AboutWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ResetPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoginToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginWithToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator69 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator67 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator70 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator73 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton4 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton()
        Me.NormalModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.FullScreenModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.MiniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnStartDownload = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TaskbarAssistant1 = New DevExpress.Utils.Taskbar.TaskbarAssistant()
        Me.JumpListCategory1 = New DevExpress.Utils.Taskbar.JumpListCategory()
        Me.JumpListItemTask1 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.JumpListItemTask2 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.JumpListCategory3 = New DevExpress.Utils.Taskbar.JumpListCategory()
        Me.JumpListItemTask6 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.JumpListItemTask5 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.JumpListItemTask7 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.JumpListCategory2 = New DevExpress.Utils.Taskbar.JumpListCategory()
        Me.JumpListItemTask3 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.JumpListItemTask4 = New DevExpress.Utils.Taskbar.JumpListItemTask()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager(Me.components)
        Me.WorkspaceManager1 = New DevExpress.Utils.WorkspaceManager()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator64 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.VisualStyler1 = New SkinSoft.VisualStyler.VisualStyler(Me.components)
        Me.SearchControl2 = New DevExpress.XtraEditors.SearchControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser8 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser9 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser7 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser6 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser = New System.Windows.Forms.WebBrowser()
        Me.TelerikMetroTheme1 = New Telerik.WinControls.Themes.TelerikMetroTheme()
        Me.Windows7Theme1 = New Telerik.WinControls.Themes.Windows7Theme()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip4.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualStyler1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MenuStrip1.ContextMenuStrip = Me.ContextMenuStrip3
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ClientToolStripMenuItem, Me.GameToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.FriendsToolStripMenuItem, Me.mnuFavs, Me.AccountToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.BookmarkToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        '
        'ContextMenuStrip3
        '
        resources.ApplyResources(Me.ContextMenuStrip3, "ContextMenuStrip3")
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeMainbarToolStripMenuItem1, Me.ToolStripSeparator49, Me.CustomizeToolbarToolStripMenuItem, Me.ToolStripSeparator50, Me.AboutToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        '
        'CustomizeMainbarToolStripMenuItem1
        '
        Me.CustomizeMainbarToolStripMenuItem1.Name = "CustomizeMainbarToolStripMenuItem1"
        resources.ApplyResources(Me.CustomizeMainbarToolStripMenuItem1, "CustomizeMainbarToolStripMenuItem1")
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        resources.ApplyResources(Me.ToolStripSeparator49, "ToolStripSeparator49")
        '
        'CustomizeToolbarToolStripMenuItem
        '
        Me.CustomizeToolbarToolStripMenuItem.Name = "CustomizeToolbarToolStripMenuItem"
        resources.ApplyResources(Me.CustomizeToolbarToolStripMenuItem, "CustomizeToolbarToolStripMenuItem")
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        resources.ApplyResources(Me.ToolStripSeparator50, "ToolStripSeparator50")
        '
        'AboutToolStripMenuItem1
        '
        resources.ApplyResources(Me.AboutToolStripMenuItem1, "AboutToolStripMenuItem1")
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunAsToolStripMenuItem, Me.ToolStripSeparator1, Me.NewTabToolStripMenuItem, Me.NewWindowToolStripMenuItem, Me.ToolStripSeparator31, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator57, Me.PrintToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator3, Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator58, Me.FileInfoToolStripMenuItem, Me.ToolStripSeparator4, Me.CloseToolStripMenuItem, Me.ToolStripSeparator61, Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'RunAsToolStripMenuItem
        '
        Me.RunAsToolStripMenuItem.Name = "RunAsToolStripMenuItem"
        resources.ApplyResources(Me.RunAsToolStripMenuItem, "RunAsToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'NewTabToolStripMenuItem
        '
        resources.ApplyResources(Me.NewTabToolStripMenuItem, "NewTabToolStripMenuItem")
        Me.NewTabToolStripMenuItem.Name = "NewTabToolStripMenuItem"
        '
        'NewWindowToolStripMenuItem
        '
        resources.ApplyResources(Me.NewWindowToolStripMenuItem, "NewWindowToolStripMenuItem")
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        resources.ApplyResources(Me.ToolStripSeparator31, "ToolStripSeparator31")
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        resources.ApplyResources(Me.ToolStripSeparator57, "ToolStripSeparator57")
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        resources.ApplyResources(Me.PrintSetupToolStripMenuItem, "PrintSetupToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportBookmarksToolStripMenuItem, Me.ToolStripSeparator60, Me.ImportXMLToolStripMenuItem, Me.ToolStripSeparator8, Me.ImportFilesToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        resources.ApplyResources(Me.ImportToolStripMenuItem, "ImportToolStripMenuItem")
        '
        'ImportBookmarksToolStripMenuItem
        '
        resources.ApplyResources(Me.ImportBookmarksToolStripMenuItem, "ImportBookmarksToolStripMenuItem")
        Me.ImportBookmarksToolStripMenuItem.Name = "ImportBookmarksToolStripMenuItem"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        resources.ApplyResources(Me.ToolStripSeparator60, "ToolStripSeparator60")
        '
        'ImportXMLToolStripMenuItem
        '
        resources.ApplyResources(Me.ImportXMLToolStripMenuItem, "ImportXMLToolStripMenuItem")
        Me.ImportXMLToolStripMenuItem.Name = "ImportXMLToolStripMenuItem"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ImportFilesToolStripMenuItem
        '
        Me.ImportFilesToolStripMenuItem.Name = "ImportFilesToolStripMenuItem"
        resources.ApplyResources(Me.ImportFilesToolStripMenuItem, "ImportFilesToolStripMenuItem")
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportBookmarkToolStripMenuItem, Me.ToolStripSeparator59, Me.ExportXMLToolStripMenuItem, Me.ToolStripSeparator62, Me.ExportHtaToolStripMenuItem})
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        resources.ApplyResources(Me.ExportToolStripMenuItem, "ExportToolStripMenuItem")
        '
        'ExportBookmarkToolStripMenuItem
        '
        resources.ApplyResources(Me.ExportBookmarkToolStripMenuItem, "ExportBookmarkToolStripMenuItem")
        Me.ExportBookmarkToolStripMenuItem.Name = "ExportBookmarkToolStripMenuItem"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        resources.ApplyResources(Me.ToolStripSeparator59, "ToolStripSeparator59")
        '
        'ExportXMLToolStripMenuItem
        '
        resources.ApplyResources(Me.ExportXMLToolStripMenuItem, "ExportXMLToolStripMenuItem")
        Me.ExportXMLToolStripMenuItem.Name = "ExportXMLToolStripMenuItem"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        resources.ApplyResources(Me.ToolStripSeparator62, "ToolStripSeparator62")
        '
        'ExportHtaToolStripMenuItem
        '
        Me.ExportHtaToolStripMenuItem.Name = "ExportHtaToolStripMenuItem"
        resources.ApplyResources(Me.ExportHtaToolStripMenuItem, "ExportHtaToolStripMenuItem")
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        resources.ApplyResources(Me.ToolStripSeparator58, "ToolStripSeparator58")
        '
        'FileInfoToolStripMenuItem
        '
        Me.FileInfoToolStripMenuItem.Name = "FileInfoToolStripMenuItem"
        resources.ApplyResources(Me.FileInfoToolStripMenuItem, "FileInfoToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        resources.ApplyResources(Me.CloseToolStripMenuItem, "CloseToolStripMenuItem")
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        resources.ApplyResources(Me.ToolStripSeparator61, "ToolStripSeparator61")
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        resources.ApplyResources(Me.QuitToolStripMenuItem, "QuitToolStripMenuItem")
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator5, Me.CopyToolStripMenuItem, Me.CutToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator6, Me.FontToolStripMenuItem, Me.ToolStripSeparator83, Me.PreferenceToolStripMenuItem})
        Me.EditToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        resources.ApplyResources(Me.UndoToolStripMenuItem, "UndoToolStripMenuItem")
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        resources.ApplyResources(Me.RedoToolStripMenuItem, "RedoToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        resources.ApplyResources(Me.CutToolStripMenuItem, "CutToolStripMenuItem")
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        resources.ApplyResources(Me.PasteToolStripMenuItem, "PasteToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        resources.ApplyResources(Me.FontToolStripMenuItem, "FontToolStripMenuItem")
        '
        'ToolStripSeparator83
        '
        Me.ToolStripSeparator83.Name = "ToolStripSeparator83"
        resources.ApplyResources(Me.ToolStripSeparator83, "ToolStripSeparator83")
        '
        'PreferenceToolStripMenuItem
        '
        Me.PreferenceToolStripMenuItem.Name = "PreferenceToolStripMenuItem"
        resources.ApplyResources(Me.PreferenceToolStripMenuItem, "PreferenceToolStripMenuItem")
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideMainbarToolStripMenuItem, Me.HideTabbarToolStripMenuItem, Me.HideToolbarToolStripMenuItem, Me.ToolStripSeparator7, Me.SoundToolStripMenuItem, Me.ThemeToolStripMenuItem, Me.BackgroundToolStripMenuItem, Me.ToolStripSeparator79, Me.AboutPluginToolStripMenuItem})
        Me.ViewToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        '
        'HideMainbarToolStripMenuItem
        '
        Me.HideMainbarToolStripMenuItem.Checked = True
        Me.HideMainbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HideMainbarToolStripMenuItem.Name = "HideMainbarToolStripMenuItem"
        resources.ApplyResources(Me.HideMainbarToolStripMenuItem, "HideMainbarToolStripMenuItem")
        '
        'HideTabbarToolStripMenuItem
        '
        Me.HideTabbarToolStripMenuItem.Checked = True
        Me.HideTabbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HideTabbarToolStripMenuItem.Name = "HideTabbarToolStripMenuItem"
        resources.ApplyResources(Me.HideTabbarToolStripMenuItem, "HideTabbarToolStripMenuItem")
        '
        'HideToolbarToolStripMenuItem
        '
        Me.HideToolbarToolStripMenuItem.Checked = True
        Me.HideToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HideToolbarToolStripMenuItem.Name = "HideToolbarToolStripMenuItem"
        resources.ApplyResources(Me.HideToolbarToolStripMenuItem, "HideToolbarToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'SoundToolStripMenuItem
        '
        Me.SoundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadSoundToolStripMenuItem, Me.ToolStripSeparator68, Me.SoundSetupToolStripMenuItem})
        Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
        resources.ApplyResources(Me.SoundToolStripMenuItem, "SoundToolStripMenuItem")
        '
        'LoadSoundToolStripMenuItem
        '
        resources.ApplyResources(Me.LoadSoundToolStripMenuItem, "LoadSoundToolStripMenuItem")
        Me.LoadSoundToolStripMenuItem.Name = "LoadSoundToolStripMenuItem"
        '
        'ToolStripSeparator68
        '
        Me.ToolStripSeparator68.Name = "ToolStripSeparator68"
        resources.ApplyResources(Me.ToolStripSeparator68, "ToolStripSeparator68")
        '
        'SoundSetupToolStripMenuItem
        '
        resources.ApplyResources(Me.SoundSetupToolStripMenuItem, "SoundSetupToolStripMenuItem")
        Me.SoundSetupToolStripMenuItem.Name = "SoundSetupToolStripMenuItem"
        '
        'ThemeToolStripMenuItem
        '
        Me.ThemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadThemeToolStripMenuItem, Me.ToolStripSeparator75, Me.XboxThemeToolStripMenuItem, Me.DarkThemeToolStripMenuItem, Me.LightThemeToolStripMenuItem, Me.ToolStripSeparator76, Me.DefToolStripMenuItem})
        Me.ThemeToolStripMenuItem.Name = "ThemeToolStripMenuItem"
        resources.ApplyResources(Me.ThemeToolStripMenuItem, "ThemeToolStripMenuItem")
        '
        'LoadThemeToolStripMenuItem
        '
        resources.ApplyResources(Me.LoadThemeToolStripMenuItem, "LoadThemeToolStripMenuItem")
        Me.LoadThemeToolStripMenuItem.Name = "LoadThemeToolStripMenuItem"
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        resources.ApplyResources(Me.ToolStripSeparator75, "ToolStripSeparator75")
        '
        'XboxThemeToolStripMenuItem
        '
        resources.ApplyResources(Me.XboxThemeToolStripMenuItem, "XboxThemeToolStripMenuItem")
        Me.XboxThemeToolStripMenuItem.Name = "XboxThemeToolStripMenuItem"
        '
        'DarkThemeToolStripMenuItem
        '
        resources.ApplyResources(Me.DarkThemeToolStripMenuItem, "DarkThemeToolStripMenuItem")
        Me.DarkThemeToolStripMenuItem.Name = "DarkThemeToolStripMenuItem"
        '
        'LightThemeToolStripMenuItem
        '
        resources.ApplyResources(Me.LightThemeToolStripMenuItem, "LightThemeToolStripMenuItem")
        Me.LightThemeToolStripMenuItem.Name = "LightThemeToolStripMenuItem"
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        resources.ApplyResources(Me.ToolStripSeparator76, "ToolStripSeparator76")
        '
        'DefToolStripMenuItem
        '
        Me.DefToolStripMenuItem.Checked = True
        Me.DefToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.DefToolStripMenuItem, "DefToolStripMenuItem")
        Me.DefToolStripMenuItem.Name = "DefToolStripMenuItem"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadBackgroundToolStripMenuItem, Me.ToolStripSeparator77, Me.XboxBackgroundToolStripMenuItem, Me.CitiesBackgroundToolStripMenuItem, Me.ToolStripSeparator78, Me.DefaultBackgroundToolStripMenuItem})
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        resources.ApplyResources(Me.BackgroundToolStripMenuItem, "BackgroundToolStripMenuItem")
        '
        'LoadBackgroundToolStripMenuItem
        '
        resources.ApplyResources(Me.LoadBackgroundToolStripMenuItem, "LoadBackgroundToolStripMenuItem")
        Me.LoadBackgroundToolStripMenuItem.Name = "LoadBackgroundToolStripMenuItem"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        resources.ApplyResources(Me.ToolStripSeparator77, "ToolStripSeparator77")
        '
        'XboxBackgroundToolStripMenuItem
        '
        resources.ApplyResources(Me.XboxBackgroundToolStripMenuItem, "XboxBackgroundToolStripMenuItem")
        Me.XboxBackgroundToolStripMenuItem.Name = "XboxBackgroundToolStripMenuItem"
        '
        'CitiesBackgroundToolStripMenuItem
        '
        resources.ApplyResources(Me.CitiesBackgroundToolStripMenuItem, "CitiesBackgroundToolStripMenuItem")
        Me.CitiesBackgroundToolStripMenuItem.Name = "CitiesBackgroundToolStripMenuItem"
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        resources.ApplyResources(Me.ToolStripSeparator78, "ToolStripSeparator78")
        '
        'DefaultBackgroundToolStripMenuItem
        '
        Me.DefaultBackgroundToolStripMenuItem.Checked = True
        Me.DefaultBackgroundToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.DefaultBackgroundToolStripMenuItem, "DefaultBackgroundToolStripMenuItem")
        Me.DefaultBackgroundToolStripMenuItem.Name = "DefaultBackgroundToolStripMenuItem"
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        resources.ApplyResources(Me.ToolStripSeparator79, "ToolStripSeparator79")
        '
        'AboutPluginToolStripMenuItem
        '
        resources.ApplyResources(Me.AboutPluginToolStripMenuItem, "AboutPluginToolStripMenuItem")
        Me.AboutPluginToolStripMenuItem.Name = "AboutPluginToolStripMenuItem"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.ToolStripSeparator65, Me.MyAppsToolStripMenuItem1, Me.ToolStripSeparator66, Me.ProxyToolStripMenuItem})
        Me.ClientToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        resources.ApplyResources(Me.ClientToolStripMenuItem, "ClientToolStripMenuItem")
        '
        'DataToolStripMenuItem
        '
        resources.ApplyResources(Me.DataToolStripMenuItem, "DataToolStripMenuItem")
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        '
        'ToolStripSeparator65
        '
        Me.ToolStripSeparator65.Name = "ToolStripSeparator65"
        resources.ApplyResources(Me.ToolStripSeparator65, "ToolStripSeparator65")
        '
        'MyAppsToolStripMenuItem1
        '
        Me.MyAppsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutClientToolStripMenuItem1, Me.ToolStripSeparator55, Me.LaunchClientAppsToolStripMenuItem, Me.ToolStripSeparator63, Me.LaunchDownloadManagerToolStripMenuItem})
        Me.MyAppsToolStripMenuItem1.Name = "MyAppsToolStripMenuItem1"
        resources.ApplyResources(Me.MyAppsToolStripMenuItem1, "MyAppsToolStripMenuItem1")
        '
        'AboutClientToolStripMenuItem1
        '
        Me.AboutClientToolStripMenuItem1.Name = "AboutClientToolStripMenuItem1"
        resources.ApplyResources(Me.AboutClientToolStripMenuItem1, "AboutClientToolStripMenuItem1")
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        resources.ApplyResources(Me.ToolStripSeparator55, "ToolStripSeparator55")
        '
        'LaunchClientAppsToolStripMenuItem
        '
        Me.LaunchClientAppsToolStripMenuItem.Name = "LaunchClientAppsToolStripMenuItem"
        resources.ApplyResources(Me.LaunchClientAppsToolStripMenuItem, "LaunchClientAppsToolStripMenuItem")
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        resources.ApplyResources(Me.ToolStripSeparator63, "ToolStripSeparator63")
        '
        'LaunchDownloadManagerToolStripMenuItem
        '
        Me.LaunchDownloadManagerToolStripMenuItem.Name = "LaunchDownloadManagerToolStripMenuItem"
        resources.ApplyResources(Me.LaunchDownloadManagerToolStripMenuItem, "LaunchDownloadManagerToolStripMenuItem")
        '
        'ToolStripSeparator66
        '
        Me.ToolStripSeparator66.Name = "ToolStripSeparator66"
        resources.ApplyResources(Me.ToolStripSeparator66, "ToolStripSeparator66")
        '
        'ProxyToolStripMenuItem
        '
        resources.ApplyResources(Me.ProxyToolStripMenuItem, "ProxyToolStripMenuItem")
        Me.ProxyToolStripMenuItem.Name = "ProxyToolStripMenuItem"
        '
        'GameToolStripMenuItem
        '
        Me.GameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyGamesToolStripMenuItem, Me.ToolStripSeparator9, Me.GamesSetupToolStripMenuItem})
        Me.GameToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GameToolStripMenuItem.Name = "GameToolStripMenuItem"
        resources.ApplyResources(Me.GameToolStripMenuItem, "GameToolStripMenuItem")
        '
        'MyGamesToolStripMenuItem
        '
        Me.MyGamesToolStripMenuItem.Name = "MyGamesToolStripMenuItem"
        resources.ApplyResources(Me.MyGamesToolStripMenuItem, "MyGamesToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'GamesSetupToolStripMenuItem
        '
        resources.ApplyResources(Me.GamesSetupToolStripMenuItem, "GamesSetupToolStripMenuItem")
        Me.GamesSetupToolStripMenuItem.Name = "GamesSetupToolStripMenuItem"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewHistoryToolStripMenuItem, Me.ToolStripSeparator52, Me.LogsToolStripMenuItem, Me.LogSetupToolStripMenuItem})
        Me.HistoryToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        resources.ApplyResources(Me.HistoryToolStripMenuItem, "HistoryToolStripMenuItem")
        '
        'ViewHistoryToolStripMenuItem
        '
        Me.ViewHistoryToolStripMenuItem.Name = "ViewHistoryToolStripMenuItem"
        resources.ApplyResources(Me.ViewHistoryToolStripMenuItem, "ViewHistoryToolStripMenuItem")
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        resources.ApplyResources(Me.ToolStripSeparator52, "ToolStripSeparator52")
        '
        'LogsToolStripMenuItem
        '
        Me.LogsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminLogsToolStripMenuItem, Me.ToolStripSeparator53, Me.UsersLogsToolStripMenuItem, Me.ToolStripSeparator54, Me.ServerLogsToolStripMenuItem})
        Me.LogsToolStripMenuItem.Name = "LogsToolStripMenuItem"
        resources.ApplyResources(Me.LogsToolStripMenuItem, "LogsToolStripMenuItem")
        '
        'AdminLogsToolStripMenuItem
        '
        Me.AdminLogsToolStripMenuItem.Name = "AdminLogsToolStripMenuItem"
        resources.ApplyResources(Me.AdminLogsToolStripMenuItem, "AdminLogsToolStripMenuItem")
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        resources.ApplyResources(Me.ToolStripSeparator53, "ToolStripSeparator53")
        '
        'UsersLogsToolStripMenuItem
        '
        resources.ApplyResources(Me.UsersLogsToolStripMenuItem, "UsersLogsToolStripMenuItem")
        Me.UsersLogsToolStripMenuItem.Name = "UsersLogsToolStripMenuItem"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        resources.ApplyResources(Me.ToolStripSeparator54, "ToolStripSeparator54")
        '
        'ServerLogsToolStripMenuItem
        '
        Me.ServerLogsToolStripMenuItem.Name = "ServerLogsToolStripMenuItem"
        resources.ApplyResources(Me.ServerLogsToolStripMenuItem, "ServerLogsToolStripMenuItem")
        '
        'LogSetupToolStripMenuItem
        '
        Me.LogSetupToolStripMenuItem.Name = "LogSetupToolStripMenuItem"
        resources.ApplyResources(Me.LogSetupToolStripMenuItem, "LogSetupToolStripMenuItem")
        '
        'FriendsToolStripMenuItem
        '
        Me.FriendsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChatToolStripMenuItem, Me.ChatSettingToolStripMenuItem, Me.ToolStripSeparator33, Me.MembersToolStripMenuItem})
        Me.FriendsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FriendsToolStripMenuItem.Name = "FriendsToolStripMenuItem"
        resources.ApplyResources(Me.FriendsToolStripMenuItem, "FriendsToolStripMenuItem")
        '
        'ChatToolStripMenuItem
        '
        Me.ChatToolStripMenuItem.Name = "ChatToolStripMenuItem"
        resources.ApplyResources(Me.ChatToolStripMenuItem, "ChatToolStripMenuItem")
        '
        'ChatSettingToolStripMenuItem
        '
        Me.ChatSettingToolStripMenuItem.Name = "ChatSettingToolStripMenuItem"
        resources.ApplyResources(Me.ChatSettingToolStripMenuItem, "ChatSettingToolStripMenuItem")
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        resources.ApplyResources(Me.ToolStripSeparator33, "ToolStripSeparator33")
        '
        'MembersToolStripMenuItem
        '
        Me.MembersToolStripMenuItem.Name = "MembersToolStripMenuItem"
        resources.ApplyResources(Me.MembersToolStripMenuItem, "MembersToolStripMenuItem")
        '
        'mnuFavs
        '
        Me.mnuFavs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewFriendsToolStripMenuItem, Me.ToolStripMenuItem17, Me.MultiplayerToolStripMenuItem})
        Me.mnuFavs.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.mnuFavs.Name = "mnuFavs"
        resources.ApplyResources(Me.mnuFavs, "mnuFavs")
        '
        'ViewFriendsToolStripMenuItem
        '
        Me.ViewFriendsToolStripMenuItem.Name = "ViewFriendsToolStripMenuItem"
        resources.ApplyResources(Me.ViewFriendsToolStripMenuItem, "ViewFriendsToolStripMenuItem")
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        resources.ApplyResources(Me.ToolStripMenuItem17, "ToolStripMenuItem17")
        '
        'MultiplayerToolStripMenuItem
        '
        resources.ApplyResources(Me.MultiplayerToolStripMenuItem, "MultiplayerToolStripMenuItem")
        Me.MultiplayerToolStripMenuItem.Name = "MultiplayerToolStripMenuItem"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.LoginSetupToolStripMenuItem, Me.ToolStripSeparator10, Me.SteamAccountToolStripMenuItem, Me.ToolStripSeparator48, Me.AccountSetupToolStripMenuItem})
        Me.AccountToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        resources.ApplyResources(Me.AccountToolStripMenuItem, "AccountToolStripMenuItem")
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        resources.ApplyResources(Me.LoginToolStripMenuItem, "LoginToolStripMenuItem")
        '
        'LoginSetupToolStripMenuItem
        '
        Me.LoginSetupToolStripMenuItem.Name = "LoginSetupToolStripMenuItem"
        resources.ApplyResources(Me.LoginSetupToolStripMenuItem, "LoginSetupToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'SteamAccountToolStripMenuItem
        '
        Me.SteamAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteamLibaryToolStripMenuItem, Me.ToolStripSeparator12, Me.SteamFriendsToolStripMenuItem, Me.ToolStripSeparator11, Me.SteamSettingToolStripMenuItem})
        Me.SteamAccountToolStripMenuItem.Name = "SteamAccountToolStripMenuItem"
        resources.ApplyResources(Me.SteamAccountToolStripMenuItem, "SteamAccountToolStripMenuItem")
        '
        'SteamLibaryToolStripMenuItem
        '
        Me.SteamLibaryToolStripMenuItem.Name = "SteamLibaryToolStripMenuItem"
        resources.ApplyResources(Me.SteamLibaryToolStripMenuItem, "SteamLibaryToolStripMenuItem")
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'SteamFriendsToolStripMenuItem
        '
        Me.SteamFriendsToolStripMenuItem.Name = "SteamFriendsToolStripMenuItem"
        resources.ApplyResources(Me.SteamFriendsToolStripMenuItem, "SteamFriendsToolStripMenuItem")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'SteamSettingToolStripMenuItem
        '
        Me.SteamSettingToolStripMenuItem.Name = "SteamSettingToolStripMenuItem"
        resources.ApplyResources(Me.SteamSettingToolStripMenuItem, "SteamSettingToolStripMenuItem")
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        resources.ApplyResources(Me.ToolStripSeparator48, "ToolStripSeparator48")
        '
        'AccountSetupToolStripMenuItem
        '
        Me.AccountSetupToolStripMenuItem.Name = "AccountSetupToolStripMenuItem"
        resources.ApplyResources(Me.AccountSetupToolStripMenuItem, "AccountSetupToolStripMenuItem")
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PopupBlockerToolStripMenuItem, Me.ToolStripSeparator56, Me.InternetOptionsToolStripMenuItem1, Me.ToolStripSeparator30, Me.mnuSecInfo, Me.ToolStripSeparator51, Me.btnViewSource})
        Me.ToolsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        '
        'PopupBlockerToolStripMenuItem
        '
        Me.PopupBlockerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TurnOToolStripMenuItem, Me.ToolStripSeparator32, Me.PopupBlockerSettingsToolStripMenuItem})
        Me.PopupBlockerToolStripMenuItem.Name = "PopupBlockerToolStripMenuItem"
        resources.ApplyResources(Me.PopupBlockerToolStripMenuItem, "PopupBlockerToolStripMenuItem")
        '
        'TurnOToolStripMenuItem
        '
        resources.ApplyResources(Me.TurnOToolStripMenuItem, "TurnOToolStripMenuItem")
        Me.TurnOToolStripMenuItem.Name = "TurnOToolStripMenuItem"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        resources.ApplyResources(Me.ToolStripSeparator32, "ToolStripSeparator32")
        '
        'PopupBlockerSettingsToolStripMenuItem
        '
        resources.ApplyResources(Me.PopupBlockerSettingsToolStripMenuItem, "PopupBlockerSettingsToolStripMenuItem")
        Me.PopupBlockerSettingsToolStripMenuItem.Name = "PopupBlockerSettingsToolStripMenuItem"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        resources.ApplyResources(Me.ToolStripSeparator56, "ToolStripSeparator56")
        '
        'InternetOptionsToolStripMenuItem1
        '
        Me.InternetOptionsToolStripMenuItem1.Name = "InternetOptionsToolStripMenuItem1"
        resources.ApplyResources(Me.InternetOptionsToolStripMenuItem1, "InternetOptionsToolStripMenuItem1")
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        resources.ApplyResources(Me.ToolStripSeparator30, "ToolStripSeparator30")
        '
        'mnuSecInfo
        '
        Me.mnuSecInfo.Name = "mnuSecInfo"
        resources.ApplyResources(Me.mnuSecInfo, "mnuSecInfo")
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        resources.ApplyResources(Me.ToolStripSeparator51, "ToolStripSeparator51")
        '
        'btnViewSource
        '
        Me.btnViewSource.Name = "btnViewSource"
        resources.ApplyResources(Me.btnViewSource, "btnViewSource")
        '
        'BookmarkToolStripMenuItem
        '
        Me.BookmarkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageToolStripMenuItem, Me.ToolStripSeparator71, Me.ViewBookmarkToolStripMenuItem})
        Me.BookmarkToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BookmarkToolStripMenuItem.Name = "BookmarkToolStripMenuItem"
        resources.ApplyResources(Me.BookmarkToolStripMenuItem, "BookmarkToolStripMenuItem")
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.ToolStripSeparator74, Me.FrenchToolStripMenuItem1})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        '
        'EnglishToolStripMenuItem
        '
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        '
        'ToolStripSeparator74
        '
        Me.ToolStripSeparator74.Name = "ToolStripSeparator74"
        resources.ApplyResources(Me.ToolStripSeparator74, "ToolStripSeparator74")
        '
        'FrenchToolStripMenuItem1
        '
        resources.ApplyResources(Me.FrenchToolStripMenuItem1, "FrenchToolStripMenuItem1")
        Me.FrenchToolStripMenuItem1.Name = "FrenchToolStripMenuItem1"
        '
        'ToolStripSeparator71
        '
        Me.ToolStripSeparator71.Name = "ToolStripSeparator71"
        resources.ApplyResources(Me.ToolStripSeparator71, "ToolStripSeparator71")
        '
        'ViewBookmarkToolStripMenuItem
        '
        Me.ViewBookmarkToolStripMenuItem.Name = "ViewBookmarkToolStripMenuItem"
        resources.ApplyResources(Me.ViewBookmarkToolStripMenuItem, "ViewBookmarkToolStripMenuItem")
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadFolderToolStripMenuItem, Me.ToolStripSeparator43, Me.AdminToolStripMenuItem, Me.ToolStripSeparator47, Me.SteamWorkshopToolStripMenuItem})
        Me.WindowToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        resources.ApplyResources(Me.WindowToolStripMenuItem, "WindowToolStripMenuItem")
        '
        'DownloadFolderToolStripMenuItem
        '
        resources.ApplyResources(Me.DownloadFolderToolStripMenuItem, "DownloadFolderToolStripMenuItem")
        Me.DownloadFolderToolStripMenuItem.Name = "DownloadFolderToolStripMenuItem"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        resources.ApplyResources(Me.ToolStripSeparator43, "ToolStripSeparator43")
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminLoginToolStripMenuItem, Me.ToolStripSeparator44, Me.AdminStuffToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        resources.ApplyResources(Me.AdminToolStripMenuItem, "AdminToolStripMenuItem")
        '
        'AdminLoginToolStripMenuItem
        '
        Me.AdminLoginToolStripMenuItem.Name = "AdminLoginToolStripMenuItem"
        resources.ApplyResources(Me.AdminLoginToolStripMenuItem, "AdminLoginToolStripMenuItem")
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        resources.ApplyResources(Me.ToolStripSeparator44, "ToolStripSeparator44")
        '
        'AdminStuffToolStripMenuItem
        '
        Me.AdminStuffToolStripMenuItem.Name = "AdminStuffToolStripMenuItem"
        resources.ApplyResources(Me.AdminStuffToolStripMenuItem, "AdminStuffToolStripMenuItem")
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        resources.ApplyResources(Me.ToolStripSeparator47, "ToolStripSeparator47")
        '
        'SteamWorkshopToolStripMenuItem
        '
        Me.SteamWorkshopToolStripMenuItem.Name = "SteamWorkshopToolStripMenuItem"
        resources.ApplyResources(Me.SteamWorkshopToolStripMenuItem, "SteamWorkshopToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem2, Me.ToolStripSeparator13, Me.TermsAndRulesToolStripMenuItem, Me.ToolStripSeparator80, Me.MyAccountToolStripMenuItem, Me.ToolStripSeparator14, Me.CookieUsageToolStripMenuItem, Me.ToolStripSeparator82, Me.PrivacyPolicyToolStripMenuItem, Me.ToolStripSeparator81, Me.HelpToolStripMenuItem1})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        resources.ApplyResources(Me.AboutToolStripMenuItem2, "AboutToolStripMenuItem2")
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        'TermsAndRulesToolStripMenuItem
        '
        Me.TermsAndRulesToolStripMenuItem.Name = "TermsAndRulesToolStripMenuItem"
        resources.ApplyResources(Me.TermsAndRulesToolStripMenuItem, "TermsAndRulesToolStripMenuItem")
        '
        'ToolStripSeparator80
        '
        Me.ToolStripSeparator80.Name = "ToolStripSeparator80"
        resources.ApplyResources(Me.ToolStripSeparator80, "ToolStripSeparator80")
        '
        'MyAccountToolStripMenuItem
        '
        Me.MyAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdatesToolStripMenuItem, Me.ToolStripSeparator15, Me.GetMoreModsToolStripMenuItem, Me.GetMoreMapsToolStripMenuItem, Me.GetMoreAssetsToolStripMenuItem, Me.ToolStripSeparator16, Me.DownloadCentreToolStripMenuItem, Me.ToolStripSeparator45, Me.LoginToolStripMenuItem1, Me.LoginWithToolStripMenuItem, Me.ToolStripSeparator17, Me.MyAccountToolStripMenuItem1, Me.ToolStripSeparator18, Me.PreferencesToolStripMenuItem})
        Me.MyAccountToolStripMenuItem.Name = "MyAccountToolStripMenuItem"
        resources.ApplyResources(Me.MyAccountToolStripMenuItem, "MyAccountToolStripMenuItem")
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        resources.ApplyResources(Me.CheckForUpdatesToolStripMenuItem, "CheckForUpdatesToolStripMenuItem")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'GetMoreModsToolStripMenuItem
        '
        Me.GetMoreModsToolStripMenuItem.Name = "GetMoreModsToolStripMenuItem"
        resources.ApplyResources(Me.GetMoreModsToolStripMenuItem, "GetMoreModsToolStripMenuItem")
        '
        'GetMoreMapsToolStripMenuItem
        '
        Me.GetMoreMapsToolStripMenuItem.Name = "GetMoreMapsToolStripMenuItem"
        resources.ApplyResources(Me.GetMoreMapsToolStripMenuItem, "GetMoreMapsToolStripMenuItem")
        '
        'GetMoreAssetsToolStripMenuItem
        '
        Me.GetMoreAssetsToolStripMenuItem.Name = "GetMoreAssetsToolStripMenuItem"
        resources.ApplyResources(Me.GetMoreAssetsToolStripMenuItem, "GetMoreAssetsToolStripMenuItem")
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'DownloadCentreToolStripMenuItem
        '
        Me.DownloadCentreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadSteamToolStripMenuItem, Me.ToolStripSeparator46, Me.DownloadPhotoshopToolStripMenuItem})
        Me.DownloadCentreToolStripMenuItem.Name = "DownloadCentreToolStripMenuItem"
        resources.ApplyResources(Me.DownloadCentreToolStripMenuItem, "DownloadCentreToolStripMenuItem")
        '
        'DownloadSteamToolStripMenuItem
        '
        Me.DownloadSteamToolStripMenuItem.Name = "DownloadSteamToolStripMenuItem"
        resources.ApplyResources(Me.DownloadSteamToolStripMenuItem, "DownloadSteamToolStripMenuItem")
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        resources.ApplyResources(Me.ToolStripSeparator46, "ToolStripSeparator46")
        '
        'DownloadPhotoshopToolStripMenuItem
        '
        Me.DownloadPhotoshopToolStripMenuItem.Name = "DownloadPhotoshopToolStripMenuItem"
        resources.ApplyResources(Me.DownloadPhotoshopToolStripMenuItem, "DownloadPhotoshopToolStripMenuItem")
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        resources.ApplyResources(Me.ToolStripSeparator45, "ToolStripSeparator45")
        '
        'LoginToolStripMenuItem1
        '
        Me.LoginToolStripMenuItem1.Name = "LoginToolStripMenuItem1"
        resources.ApplyResources(Me.LoginToolStripMenuItem1, "LoginToolStripMenuItem1")
        '
        'LoginWithToolStripMenuItem
        '
        Me.LoginWithToolStripMenuItem.Name = "LoginWithToolStripMenuItem"
        resources.ApplyResources(Me.LoginWithToolStripMenuItem, "LoginWithToolStripMenuItem")
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        '
        'MyAccountToolStripMenuItem1
        '
        Me.MyAccountToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyProfileToolStripMenuItem, Me.ToolStripSeparator19, Me.MyFilesToolStripMenuItem, Me.ToolStripSeparator35, Me.MyMediaToolStripMenuItem})
        Me.MyAccountToolStripMenuItem1.Name = "MyAccountToolStripMenuItem1"
        resources.ApplyResources(Me.MyAccountToolStripMenuItem1, "MyAccountToolStripMenuItem1")
        '
        'MyProfileToolStripMenuItem
        '
        Me.MyProfileToolStripMenuItem.Name = "MyProfileToolStripMenuItem"
        resources.ApplyResources(Me.MyProfileToolStripMenuItem, "MyProfileToolStripMenuItem")
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        resources.ApplyResources(Me.ToolStripSeparator19, "ToolStripSeparator19")
        '
        'MyFilesToolStripMenuItem
        '
        Me.MyFilesToolStripMenuItem.Name = "MyFilesToolStripMenuItem"
        resources.ApplyResources(Me.MyFilesToolStripMenuItem, "MyFilesToolStripMenuItem")
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        resources.ApplyResources(Me.ToolStripSeparator35, "ToolStripSeparator35")
        '
        'MyMediaToolStripMenuItem
        '
        Me.MyMediaToolStripMenuItem.Name = "MyMediaToolStripMenuItem"
        resources.ApplyResources(Me.MyMediaToolStripMenuItem, "MyMediaToolStripMenuItem")
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        resources.ApplyResources(Me.ToolStripSeparator18, "ToolStripSeparator18")
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        resources.ApplyResources(Me.PreferencesToolStripMenuItem, "PreferencesToolStripMenuItem")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'CookieUsageToolStripMenuItem
        '
        Me.CookieUsageToolStripMenuItem.Name = "CookieUsageToolStripMenuItem"
        resources.ApplyResources(Me.CookieUsageToolStripMenuItem, "CookieUsageToolStripMenuItem")
        '
        'ToolStripSeparator82
        '
        Me.ToolStripSeparator82.Name = "ToolStripSeparator82"
        resources.ApplyResources(Me.ToolStripSeparator82, "ToolStripSeparator82")
        '
        'PrivacyPolicyToolStripMenuItem
        '
        Me.PrivacyPolicyToolStripMenuItem.Name = "PrivacyPolicyToolStripMenuItem"
        resources.ApplyResources(Me.PrivacyPolicyToolStripMenuItem, "PrivacyPolicyToolStripMenuItem")
        '
        'ToolStripSeparator81
        '
        Me.ToolStripSeparator81.Name = "ToolStripSeparator81"
        resources.ApplyResources(Me.ToolStripSeparator81, "ToolStripSeparator81")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'ToolbarToolStripMenuItem
        '
        resources.ApplyResources(Me.ToolbarToolStripMenuItem, "ToolbarToolStripMenuItem")
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        resources.ApplyResources(Me.ToolStripSeparator27, "ToolStripSeparator27")
        '
        'CustomizeMainbarToolStripMenuItem
        '
        resources.ApplyResources(Me.CustomizeMainbarToolStripMenuItem, "CustomizeMainbarToolStripMenuItem")
        Me.CustomizeMainbarToolStripMenuItem.Name = "CustomizeMainbarToolStripMenuItem"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStrip1.ContextMenuStrip = Me.ContextMenuStrip3
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripButton10, Me.ToolStripSeparator20, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator21, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator22, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator23, Me.ToolStripButton13, Me.ToolStripSeparator72, Me.ToolStripButton9, Me.ToolStripButton11, Me.ToolStripSplitButton1, Me.ToolStripSeparator24, Me.ToolStripSplitButton2, Me.ToolStripButton12, Me.ToolStripButton15, Me.ToolStripSplitButton4})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.w256h2561390846445leftround256
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Image = My.Resources.Resources.forward1
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Image = My.Resources.Resources.home
        resources.ApplyResources(Me.ToolStripButton10, "ToolStripButton10")
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        resources.ApplyResources(Me.ToolStripSeparator20, "ToolStripSeparator20")
        '
        'ToolStripButton3
        '
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Image = My.Resources.Resources.New_File1
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.fileinfo
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        resources.ApplyResources(Me.ToolStripSeparator21, "ToolStripSeparator21")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Open_file
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.save
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.print
        resources.ApplyResources(Me.ToolStripButton7, "ToolStripButton7")
        Me.ToolStripButton7.Name = "ToolStripButton7"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.images
        resources.ApplyResources(Me.ToolStripButton8, "ToolStripButton8")
        Me.ToolStripButton8.Name = "ToolStripButton8"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        resources.ApplyResources(Me.ToolStripSeparator23, "ToolStripSeparator23")
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Image = My.Resources.Resources.refresh1
        resources.ApplyResources(Me.ToolStripButton13, "ToolStripButton13")
        Me.ToolStripButton13.Name = "ToolStripButton13"
        '
        'ToolStripSeparator72
        '
        Me.ToolStripSeparator72.Name = "ToolStripSeparator72"
        resources.ApplyResources(Me.ToolStripSeparator72, "ToolStripSeparator72")
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.Help
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Image = My.Resources.Resources.share2
        resources.ApplyResources(Me.ToolStripButton11, "ToolStripButton11")
        Me.ToolStripButton11.Name = "ToolStripButton11"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutWebToolStripMenuItem, Me.ToolStripSeparator25, Me.AboutClientToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.Resources.info
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        '
        'AboutWebToolStripMenuItem
        '
        Me.AboutWebToolStripMenuItem.Name = "AboutWebToolStripMenuItem"
        resources.ApplyResources(Me.AboutWebToolStripMenuItem, "AboutWebToolStripMenuItem")
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        resources.ApplyResources(Me.ToolStripSeparator25, "ToolStripSeparator25")
        '
        'AboutClientToolStripMenuItem
        '
        Me.AboutClientToolStripMenuItem.Name = "AboutClientToolStripMenuItem"
        resources.ApplyResources(Me.AboutClientToolStripMenuItem, "AboutClientToolStripMenuItem")
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        resources.ApplyResources(Me.ToolStripSeparator24, "ToolStripSeparator24")
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetPasswordToolStripMenuItem, Me.ToolStripSeparator28, Me.LoginToolStripMenuItem2, Me.LoginWithToolStripMenuItem1, Me.ToolStripSeparator29, Me.CreateAccountToolStripMenuItem})
        Me.ToolStripSplitButton2.Image = My.Resources.Resources.myaccount
        resources.ApplyResources(Me.ToolStripSplitButton2, "ToolStripSplitButton2")
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        '
        'ResetPasswordToolStripMenuItem
        '
        Me.ResetPasswordToolStripMenuItem.Name = "ResetPasswordToolStripMenuItem"
        resources.ApplyResources(Me.ResetPasswordToolStripMenuItem, "ResetPasswordToolStripMenuItem")
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        resources.ApplyResources(Me.ToolStripSeparator28, "ToolStripSeparator28")
        '
        'LoginToolStripMenuItem2
        '
        Me.LoginToolStripMenuItem2.Name = "LoginToolStripMenuItem2"
        resources.ApplyResources(Me.LoginToolStripMenuItem2, "LoginToolStripMenuItem2")
        '
        'LoginWithToolStripMenuItem1
        '
        Me.LoginWithToolStripMenuItem1.Name = "LoginWithToolStripMenuItem1"
        resources.ApplyResources(Me.LoginWithToolStripMenuItem1, "LoginWithToolStripMenuItem1")
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        resources.ApplyResources(Me.ToolStripSeparator29, "ToolStripSeparator29")
        '
        'CreateAccountToolStripMenuItem
        '
        Me.CreateAccountToolStripMenuItem.Name = "CreateAccountToolStripMenuItem"
        resources.ApplyResources(Me.CreateAccountToolStripMenuItem, "CreateAccountToolStripMenuItem")
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton12.Image = My.Resources.Resources.setting
        resources.ApplyResources(Me.ToolStripButton12, "ToolStripButton12")
        Me.ToolStripButton12.Name = "ToolStripButton12"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripSeparator69, Me.ToolStripMenuItem1, Me.ToolStripMenuItem13, Me.ToolStripMenuItem22, Me.ToolStripSeparator67, Me.ToolStripMenuItem15, Me.ToolStripSeparator70, Me.ToolStripMenuItem16, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripSeparator73, Me.ToolStripMenuItem21})
        Me.ToolStripButton15.Image = My.Resources.Resources.page
        resources.ApplyResources(Me.ToolStripButton15, "ToolStripButton15")
        Me.ToolStripButton15.Name = "ToolStripButton15"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        '
        'ToolStripSeparator69
        '
        Me.ToolStripSeparator69.Name = "ToolStripSeparator69"
        resources.ApplyResources(Me.ToolStripSeparator69, "ToolStripSeparator69")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        resources.ApplyResources(Me.ToolStripMenuItem22, "ToolStripMenuItem22")
        '
        'ToolStripSeparator67
        '
        Me.ToolStripSeparator67.Name = "ToolStripSeparator67"
        resources.ApplyResources(Me.ToolStripSeparator67, "ToolStripSeparator67")
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        resources.ApplyResources(Me.ToolStripMenuItem15, "ToolStripMenuItem15")
        '
        'ToolStripSeparator70
        '
        Me.ToolStripSeparator70.Name = "ToolStripSeparator70"
        resources.ApplyResources(Me.ToolStripSeparator70, "ToolStripSeparator70")
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        resources.ApplyResources(Me.ToolStripMenuItem16, "ToolStripMenuItem16")
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        resources.ApplyResources(Me.ToolStripMenuItem18, "ToolStripMenuItem18")
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        resources.ApplyResources(Me.ToolStripMenuItem19, "ToolStripMenuItem19")
        '
        'ToolStripMenuItem20
        '
        resources.ApplyResources(Me.ToolStripMenuItem20, "ToolStripMenuItem20")
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        '
        'ToolStripSeparator73
        '
        Me.ToolStripSeparator73.Name = "ToolStripSeparator73"
        resources.ApplyResources(Me.ToolStripSeparator73, "ToolStripSeparator73")
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        resources.ApplyResources(Me.ToolStripMenuItem21, "ToolStripMenuItem21")
        '
        'ToolStripSplitButton4
        '
        Me.ToolStripSplitButton4.Image = My.Resources.Resources.downloads
        resources.ApplyResources(Me.ToolStripSplitButton4, "ToolStripSplitButton4")
        Me.ToolStripSplitButton4.Name = "ToolStripSplitButton4"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ProgressBar1, Me.ToolStripSplitButton3, Me.btnStartDownload, Me.ToolStripStatusLabel2})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalModeToolStripMenuItem, Me.ToolStripSeparator26, Me.FullScreenModeToolStripMenuItem, Me.ToolStripSeparator34, Me.MiniToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripSplitButton3, "ToolStripSplitButton3")
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        '
        'NormalModeToolStripMenuItem
        '
        Me.NormalModeToolStripMenuItem.Name = "NormalModeToolStripMenuItem"
        resources.ApplyResources(Me.NormalModeToolStripMenuItem, "NormalModeToolStripMenuItem")
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        resources.ApplyResources(Me.ToolStripSeparator26, "ToolStripSeparator26")
        '
        'FullScreenModeToolStripMenuItem
        '
        Me.FullScreenModeToolStripMenuItem.Name = "FullScreenModeToolStripMenuItem"
        resources.ApplyResources(Me.FullScreenModeToolStripMenuItem, "FullScreenModeToolStripMenuItem")
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        resources.ApplyResources(Me.ToolStripSeparator34, "ToolStripSeparator34")
        '
        'MiniToolStripMenuItem
        '
        Me.MiniToolStripMenuItem.Name = "MiniToolStripMenuItem"
        resources.ApplyResources(Me.MiniToolStripMenuItem, "MiniToolStripMenuItem")
        '
        'btnStartDownload
        '
        Me.btnStartDownload.Name = "btnStartDownload"
        resources.ApplyResources(Me.btnStartDownload, "btnStartDownload")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripSeparator36, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripSeparator37, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripSeparator38, Me.ToolStripMenuItem8, Me.ToolStripSeparator41, Me.ToolStripMenuItem12, Me.ToolStripSeparator42, Me.QuitToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        resources.ApplyResources(Me.ToolStripSeparator36, "ToolStripSeparator36")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        resources.ApplyResources(Me.ToolStripSeparator37, "ToolStripSeparator37")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        resources.ApplyResources(Me.ToolStripSeparator38, "ToolStripSeparator38")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripSeparator39, Me.ToolStripMenuItem10, Me.ToolStripSeparator40, Me.ToolStripMenuItem11})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'ToolStripMenuItem9
        '
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        resources.ApplyResources(Me.ToolStripSeparator39, "ToolStripSeparator39")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        resources.ApplyResources(Me.ToolStripSeparator40, "ToolStripSeparator40")
        '
        'ToolStripMenuItem11
        '
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        resources.ApplyResources(Me.ToolStripSeparator41, "ToolStripSeparator41")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        resources.ApplyResources(Me.ToolStripSeparator42, "ToolStripSeparator42")
        '
        'QuitToolStripMenuItem1
        '
        Me.QuitToolStripMenuItem1.Name = "QuitToolStripMenuItem1"
        resources.ApplyResources(Me.QuitToolStripMenuItem1, "QuitToolStripMenuItem1")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TaskbarAssistant1
        '
        Me.TaskbarAssistant1.JumpListCustomCategories.Add(Me.JumpListCategory1)
        Me.TaskbarAssistant1.JumpListCustomCategories.Add(Me.JumpListCategory3)
        Me.TaskbarAssistant1.JumpListCustomCategories.Add(Me.JumpListCategory2)
        Me.TaskbarAssistant1.ParentControl = Me
        '
        'JumpListCategory1
        '
        Me.JumpListCategory1.Caption = "Task"
        Me.JumpListCategory1.JumpItems.Add(Me.JumpListItemTask1)
        Me.JumpListCategory1.JumpItems.Add(Me.JumpListItemTask2)
        '
        'JumpListItemTask1
        '
        Me.JumpListItemTask1.Caption = "New Tab"
        Me.JumpListItemTask1.IconPath = Nothing
        '
        'JumpListItemTask2
        '
        Me.JumpListItemTask2.Caption = "New Window"
        Me.JumpListItemTask2.IconPath = Nothing
        '
        'JumpListCategory3
        '
        Me.JumpListCategory3.Caption = "Client Apps"
        Me.JumpListCategory3.JumpItems.Add(Me.JumpListItemTask6)
        Me.JumpListCategory3.JumpItems.Add(Me.JumpListItemTask5)
        Me.JumpListCategory3.JumpItems.Add(Me.JumpListItemTask7)
        '
        'JumpListItemTask6
        '
        Me.JumpListItemTask6.Caption = "Client Apps"
        Me.JumpListItemTask6.IconPath = "C:\Program Files (x86)\DalleNex\FenraRel\FenraRel.ex" &
    "e"
        '
        'JumpListItemTask5
        '
        Me.JumpListItemTask5.Caption = "Client Setup"
        Me.JumpListItemTask5.IconPath = "C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Community Preferen" &
    "ce.exe"
        Me.JumpListItemTask5.Path = "C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Community Preferen" &
    "ce.exe"
        Me.JumpListItemTask5.WorkingDirectory = "C:\Program Files (x86)\DalleNex\FenraRel"
        '
        'JumpListItemTask7
        '
        Me.JumpListItemTask7.Caption = "Client Download Manager"
        Me.JumpListItemTask7.IconPath = "C:\Users\jdoe\Pictures\Feature\FenraRel\data\button\downloads.png"
        Me.JumpListItemTask7.Path = "C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Download Manager.ex" &
    "e"
        Me.JumpListItemTask7.WorkingDirectory = "C:\Program Files (x86)\DalleNex\FenraRel"
        '
        'JumpListCategory2
        '
        Me.JumpListCategory2.Caption = "Help"
        Me.JumpListCategory2.JumpItems.Add(Me.JumpListItemTask3)
        Me.JumpListCategory2.JumpItems.Add(Me.JumpListItemTask4)
        '
        'JumpListItemTask3
        '
        Me.JumpListItemTask3.Caption = "Check For Updates"
        Me.JumpListItemTask3.IconPath = "C:\Program Files (x86)\DalleNex\FenraRel\FenraRel.ex" &
    "e"
        Me.JumpListItemTask3.Path = "https://www.portal.example/downloads/client-for-windows/"
        Me.JumpListItemTask3.WorkingDirectory = "https://www.portal.example/downloads/client-for-windows/"
        '
        'JumpListItemTask4
        '
        Me.JumpListItemTask4.Caption = "About Client"
        Me.JumpListItemTask4.IconPath = "C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Community About.exe"
        Me.JumpListItemTask4.Path = "C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Community About.exe"
        Me.JumpListItemTask4.WorkingDirectory = "C:\Program Files (x86)\DalleNex\FenraRel"
        '
        'AlertControl1
        '
        Me.AlertControl1.AllowHtmlText = True
        Me.AlertControl1.PopupMenu = Me.PopupMenu2
        Me.AlertControl1.ShowPinButton = False
        '
        'PopupMenu2
        '
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'WorkspaceManager1
        '
        Me.WorkspaceManager1.TargetControl = Me
        Me.WorkspaceManager1.TransitionType = PushTransition5
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Seven Classic"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTabToolStripMenuItem1, Me.ToolStripSeparator64, Me.RemoveTabsToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        resources.ApplyResources(Me.ContextMenuStrip4, "ContextMenuStrip4")
        '
        'NewTabToolStripMenuItem1
        '
        Me.NewTabToolStripMenuItem1.Name = "NewTabToolStripMenuItem1"
        resources.ApplyResources(Me.NewTabToolStripMenuItem1, "NewTabToolStripMenuItem1")
        '
        'ToolStripSeparator64
        '
        Me.ToolStripSeparator64.Name = "ToolStripSeparator64"
        resources.ApplyResources(Me.ToolStripSeparator64, "ToolStripSeparator64")
        '
        'RemoveTabsToolStripMenuItem
        '
        Me.RemoveTabsToolStripMenuItem.Name = "RemoveTabsToolStripMenuItem"
        resources.ApplyResources(Me.RemoveTabsToolStripMenuItem, "RemoveTabsToolStripMenuItem")
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        resources.ApplyResources(Me.ImageList1, "ImageList1")
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'SearchControl1
        '
        resources.ApplyResources(Me.SearchControl1, "SearchControl1")
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.Font = CType(resources.GetObject("SearchControl1.Properties.Appearance.Font"), System.Drawing.Font)
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Properties.Items.AddRange(New Object() {resources.GetString("SearchControl1.Properties.Items")})
        Me.SearchControl1.Properties.ShowDefaultButtonsMode = DevExpress.XtraEditors.Repository.ShowDefaultButtonsMode.AutoChangeSearchToClear
        '
        'VisualStyler1
        '
        Me.VisualStyler1.HookVisualStyles = True
        Me.VisualStyler1.HostForm = Me
        Me.VisualStyler1.License = Nothing
        Me.VisualStyler1.ShadowStyle = SkinSoft.VisualStyler.ShadowStyle.DropShadow
        Me.VisualStyler1.TargetControls = SkinSoft.VisualStyler.TargetControls.Custom
        Me.VisualStyler1.ToolStripStyle = SkinSoft.VisualStyler.ToolStripRenderStyle.Custom
        Me.VisualStyler1.LoadVisualStyle("Vista (Basic).vssf")
        '
        'SearchControl2
        '
        resources.ApplyResources(Me.SearchControl2, "SearchControl2")
        Me.SearchControl2.Name = "SearchControl2"
        Me.SearchControl2.Properties.AllowAutoApply = False
        Me.SearchControl2.Properties.Appearance.Font = CType(resources.GetObject("SearchControl2.Properties.Appearance.Font"), System.Drawing.Font)
        Me.SearchControl2.Properties.Appearance.Options.UseFont = True
        Me.SearchControl2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.SearchButton(), New DevExpress.XtraEditors.Repository.MRUButton()})
        Me.SearchControl2.Properties.Items.AddRange(New Object() {resources.GetString("SearchControl2.Properties.Items")})
        Me.SearchControl2.Properties.ShowClearButton = False
        Me.SearchControl2.Properties.ShowDefaultButtonsMode = DevExpress.XtraEditors.Repository.ShowDefaultButtonsMode.AutoChangeSearchToClear
        Me.SearchControl2.Properties.ShowMRUButton = True
        Me.SearchControl2.Properties.Sorted = True
        Me.SearchControl2.Properties.SuppressMouseEventOnOuterMouseClick = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'XtraTabControl1
        '
        resources.ApplyResources(Me.XtraTabControl1, "XtraTabControl1")
        Me.XtraTabControl1.AllowHtmlDraw = True
        Me.XtraTabControl1.Appearance.BackColor = CType(resources.GetObject("XtraTabControl1.Appearance.BackColor"), System.Drawing.Color)
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10})
        Me.XtraTabControl1.Transition.AllowTransition = DevExpress.Utils.DefaultBoolean.[True]
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.AllowTouchScroll = True
        Me.XtraTabPage5.Controls.Add(Me.WebBrowser2)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.ShowCloseButton = DevExpress.Utils.DefaultBoolean.[True]
        resources.ApplyResources(Me.XtraTabPage5, "XtraTabPage5")
        '
        'WebBrowser2
        '
        resources.ApplyResources(Me.WebBrowser2, "WebBrowser2")
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Url = New System.Uri("http://homesite.example", System.UriKind.Absolute)
        Me.WebBrowser2.WebBrowserShortcutsEnabled = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.WebBrowser5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        resources.ApplyResources(Me.XtraTabPage2, "XtraTabPage2")
        '
        'WebBrowser5
        '
        resources.ApplyResources(Me.WebBrowser5, "WebBrowser5")
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScriptErrorsSuppressed = True
        Me.WebBrowser5.Url = New System.Uri("https://portal.example", System.UriKind.Absolute)
        Me.WebBrowser5.WebBrowserShortcutsEnabled = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.WebBrowser3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        resources.ApplyResources(Me.XtraTabPage3, "XtraTabPage3")
        '
        'WebBrowser3
        '
        resources.ApplyResources(Me.WebBrowser3, "WebBrowser3")
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScriptErrorsSuppressed = True
        Me.WebBrowser3.Url = New System.Uri("http://community.simtropolis.com/", System.UriKind.Absolute)
        Me.WebBrowser3.WebBrowserShortcutsEnabled = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.WebBrowser4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        resources.ApplyResources(Me.XtraTabPage4, "XtraTabPage4")
        '
        'WebBrowser4
        '
        resources.ApplyResources(Me.WebBrowser4, "WebBrowser4")
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScriptErrorsSuppressed = True
        Me.WebBrowser4.Url = New System.Uri("http://www2.citiesxl.com/", System.UriKind.Absolute)
        Me.WebBrowser4.WebBrowserShortcutsEnabled = False
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.WebBrowser8)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        resources.ApplyResources(Me.XtraTabPage6, "XtraTabPage6")
        '
        'WebBrowser8
        '
        resources.ApplyResources(Me.WebBrowser8, "WebBrowser8")
        Me.WebBrowser8.Name = "WebBrowser8"
        Me.WebBrowser8.ScriptErrorsSuppressed = True
        Me.WebBrowser8.Url = New System.Uri("http://www.forum-gc.com/", System.UriKind.Absolute)
        Me.WebBrowser8.WebBrowserShortcutsEnabled = False
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.WebBrowser9)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        resources.ApplyResources(Me.XtraTabPage7, "XtraTabPage7")
        '
        'WebBrowser9
        '
        resources.ApplyResources(Me.WebBrowser9, "WebBrowser9")
        Me.WebBrowser9.Name = "WebBrowser9"
        Me.WebBrowser9.ScriptErrorsSuppressed = True
        Me.WebBrowser9.Url = New System.Uri("https://portal.example/help/", System.UriKind.Absolute)
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.WebBrowser)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        resources.ApplyResources(Me.XtraTabPage8, "XtraTabPage8")
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.WebBrowser7)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        resources.ApplyResources(Me.XtraTabPage9, "XtraTabPage9")
        '
        'WebBrowser7
        '
        resources.ApplyResources(Me.WebBrowser7, "WebBrowser7")
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.ScriptErrorsSuppressed = True
        Me.WebBrowser7.Url = New System.Uri("https://www.portal.example/chat/", System.UriKind.Absolute)
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.WebBrowser6)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        resources.ApplyResources(Me.XtraTabPage10, "XtraTabPage10")
        '
        'WebBrowser6
        '
        resources.ApplyResources(Me.WebBrowser6, "WebBrowser6")
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.ScriptErrorsSuppressed = True
        Me.WebBrowser6.Url = New System.Uri("https://cse.google.com/cse/publicurl?cx=YOUR_SEARCH_ENGINE_ID#gsc.tab=0", System.UriKind.Absolute)
        Me.WebBrowser6.WebBrowserShortcutsEnabled = False
        '
        'WebBrowser
        '
        resources.ApplyResources(Me.WebBrowser, "WebBrowser")
        Me.WebBrowser.Name = "WebBrowser"
        Me.WebBrowser.ScriptErrorsSuppressed = True
        Me.WebBrowser.Url = New System.Uri("https://portal.example", System.UriKind.Absolute)
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SearchControl2)
        Me.Controls.Add(Me.SearchControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip4.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualStyler1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
