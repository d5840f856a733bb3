<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Help))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideMainbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminLoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdminStuffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AboutWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ResetPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoginToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginWithToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MenuStrip1.Font = New System.Drawing.Font("Impact", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolStripMenuItem1, Me.ClientToolStripMenuItem, Me.GameToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(753, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator5, Me.CopyToolStripMenuItem, Me.CutToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator3, Me.PreferenceToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(36, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(158, 6)
        '
        'PreferenceToolStripMenuItem
        '
        Me.PreferenceToolStripMenuItem.Name = "PreferenceToolStripMenuItem"
        Me.PreferenceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.PreferenceToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PreferenceToolStripMenuItem.Text = "Preference"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideMainbarToolStripMenuItem, Me.HideToolbarToolStripMenuItem, Me.ToolStripSeparator4, Me.SoundToolStripMenuItem, Me.ThemeToolStripMenuItem, Me.BackgroundToolStripMenuItem, Me.ToolStripSeparator79, Me.AboutPluginToolStripMenuItem})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(42, 20)
        Me.ToolStripMenuItem1.Text = "View"
        '
        'HideMainbarToolStripMenuItem
        '
        Me.HideMainbarToolStripMenuItem.Checked = True
        Me.HideMainbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HideMainbarToolStripMenuItem.Name = "HideMainbarToolStripMenuItem"
        Me.HideMainbarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.HideMainbarToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HideMainbarToolStripMenuItem.Text = "Hide Mainbar"
        '
        'HideToolbarToolStripMenuItem
        '
        Me.HideToolbarToolStripMenuItem.Checked = True
        Me.HideToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HideToolbarToolStripMenuItem.Name = "HideToolbarToolStripMenuItem"
        Me.HideToolbarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.HideToolbarToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HideToolbarToolStripMenuItem.Text = "Hide Toolbar"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(170, 6)
        '
        'SoundToolStripMenuItem
        '
        Me.SoundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadSoundToolStripMenuItem, Me.ToolStripSeparator68, Me.SoundSetupToolStripMenuItem})
        Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
        Me.SoundToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SoundToolStripMenuItem.Text = "Sound"
        '
        'LoadSoundToolStripMenuItem
        '
        Me.LoadSoundToolStripMenuItem.Enabled = False
        Me.LoadSoundToolStripMenuItem.Name = "LoadSoundToolStripMenuItem"
        Me.LoadSoundToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadSoundToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.LoadSoundToolStripMenuItem.Text = "Load Sound"
        '
        'ToolStripSeparator68
        '
        Me.ToolStripSeparator68.Name = "ToolStripSeparator68"
        Me.ToolStripSeparator68.Size = New System.Drawing.Size(161, 6)
        '
        'SoundSetupToolStripMenuItem
        '
        Me.SoundSetupToolStripMenuItem.Enabled = False
        Me.SoundSetupToolStripMenuItem.Name = "SoundSetupToolStripMenuItem"
        Me.SoundSetupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.SoundSetupToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SoundSetupToolStripMenuItem.Text = "Sound Setup"
        '
        'ThemeToolStripMenuItem
        '
        Me.ThemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadThemeToolStripMenuItem, Me.ToolStripSeparator75, Me.XboxThemeToolStripMenuItem, Me.DarkThemeToolStripMenuItem, Me.LightThemeToolStripMenuItem, Me.ToolStripSeparator76, Me.DefToolStripMenuItem})
        Me.ThemeToolStripMenuItem.Name = "ThemeToolStripMenuItem"
        Me.ThemeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ThemeToolStripMenuItem.Text = "Theme"
        '
        'LoadThemeToolStripMenuItem
        '
        Me.LoadThemeToolStripMenuItem.Enabled = False
        Me.LoadThemeToolStripMenuItem.Name = "LoadThemeToolStripMenuItem"
        Me.LoadThemeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadThemeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LoadThemeToolStripMenuItem.Text = "Load Theme"
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        Me.ToolStripSeparator75.Size = New System.Drawing.Size(167, 6)
        '
        'XboxThemeToolStripMenuItem
        '
        Me.XboxThemeToolStripMenuItem.Enabled = False
        Me.XboxThemeToolStripMenuItem.Name = "XboxThemeToolStripMenuItem"
        Me.XboxThemeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.XboxThemeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.XboxThemeToolStripMenuItem.Text = "Xbox Theme"
        '
        'DarkThemeToolStripMenuItem
        '
        Me.DarkThemeToolStripMenuItem.Enabled = False
        Me.DarkThemeToolStripMenuItem.Name = "DarkThemeToolStripMenuItem"
        Me.DarkThemeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DarkThemeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DarkThemeToolStripMenuItem.Text = "Dark Theme"
        '
        'LightThemeToolStripMenuItem
        '
        Me.LightThemeToolStripMenuItem.Enabled = False
        Me.LightThemeToolStripMenuItem.Name = "LightThemeToolStripMenuItem"
        Me.LightThemeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.LightThemeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LightThemeToolStripMenuItem.Text = "Light Theme"
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        Me.ToolStripSeparator76.Size = New System.Drawing.Size(167, 6)
        '
        'DefToolStripMenuItem
        '
        Me.DefToolStripMenuItem.Checked = True
        Me.DefToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DefToolStripMenuItem.Enabled = False
        Me.DefToolStripMenuItem.Name = "DefToolStripMenuItem"
        Me.DefToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.DefToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DefToolStripMenuItem.Text = "Default Theme"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadBackgroundToolStripMenuItem, Me.ToolStripSeparator77, Me.XboxBackgroundToolStripMenuItem, Me.CitiesBackgroundToolStripMenuItem, Me.ToolStripSeparator78, Me.DefaultBackgroundToolStripMenuItem})
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'LoadBackgroundToolStripMenuItem
        '
        Me.LoadBackgroundToolStripMenuItem.Enabled = False
        Me.LoadBackgroundToolStripMenuItem.Name = "LoadBackgroundToolStripMenuItem"
        Me.LoadBackgroundToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadBackgroundToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LoadBackgroundToolStripMenuItem.Text = "Load Background"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        Me.ToolStripSeparator77.Size = New System.Drawing.Size(193, 6)
        '
        'XboxBackgroundToolStripMenuItem
        '
        Me.XboxBackgroundToolStripMenuItem.Enabled = False
        Me.XboxBackgroundToolStripMenuItem.Name = "XboxBackgroundToolStripMenuItem"
        Me.XboxBackgroundToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.XboxBackgroundToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.XboxBackgroundToolStripMenuItem.Text = "Xbox Background"
        '
        'CitiesBackgroundToolStripMenuItem
        '
        Me.CitiesBackgroundToolStripMenuItem.Enabled = False
        Me.CitiesBackgroundToolStripMenuItem.Name = "CitiesBackgroundToolStripMenuItem"
        Me.CitiesBackgroundToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CitiesBackgroundToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CitiesBackgroundToolStripMenuItem.Text = "Cities Background"
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        Me.ToolStripSeparator78.Size = New System.Drawing.Size(193, 6)
        '
        'DefaultBackgroundToolStripMenuItem
        '
        Me.DefaultBackgroundToolStripMenuItem.Checked = True
        Me.DefaultBackgroundToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DefaultBackgroundToolStripMenuItem.Enabled = False
        Me.DefaultBackgroundToolStripMenuItem.Name = "DefaultBackgroundToolStripMenuItem"
        Me.DefaultBackgroundToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DefaultBackgroundToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DefaultBackgroundToolStripMenuItem.Text = "Default Background"
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        Me.ToolStripSeparator79.Size = New System.Drawing.Size(170, 6)
        '
        'AboutPluginToolStripMenuItem
        '
        Me.AboutPluginToolStripMenuItem.Enabled = False
        Me.AboutPluginToolStripMenuItem.Name = "AboutPluginToolStripMenuItem"
        Me.AboutPluginToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.AboutPluginToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AboutPluginToolStripMenuItem.Text = "About Plugin"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.ToolStripSeparator65, Me.MyAppsToolStripMenuItem1, Me.ToolStripSeparator66, Me.ProxyToolStripMenuItem})
        Me.ClientToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        Me.ClientToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ClientToolStripMenuItem.Text = "Client"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Enabled = False
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.DataToolStripMenuItem.Text = "Data Usage"
        '
        'ToolStripSeparator65
        '
        Me.ToolStripSeparator65.Name = "ToolStripSeparator65"
        Me.ToolStripSeparator65.Size = New System.Drawing.Size(158, 6)
        '
        'MyAppsToolStripMenuItem1
        '
        Me.MyAppsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutClientToolStripMenuItem1, Me.ToolStripSeparator55, Me.LaunchClientAppsToolStripMenuItem, Me.ToolStripSeparator63, Me.LaunchDownloadManagerToolStripMenuItem})
        Me.MyAppsToolStripMenuItem1.Name = "MyAppsToolStripMenuItem1"
        Me.MyAppsToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.MyAppsToolStripMenuItem1.Text = "My Apps"
        '
        'AboutClientToolStripMenuItem1
        '
        Me.AboutClientToolStripMenuItem1.Name = "AboutClientToolStripMenuItem1"
        Me.AboutClientToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.AboutClientToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.AboutClientToolStripMenuItem1.Text = "Launch About Client"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(228, 6)
        '
        'LaunchClientAppsToolStripMenuItem
        '
        Me.LaunchClientAppsToolStripMenuItem.Name = "LaunchClientAppsToolStripMenuItem"
        Me.LaunchClientAppsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.LaunchClientAppsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.LaunchClientAppsToolStripMenuItem.Text = "Launch Client Apps"
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(228, 6)
        '
        'LaunchDownloadManagerToolStripMenuItem
        '
        Me.LaunchDownloadManagerToolStripMenuItem.Name = "LaunchDownloadManagerToolStripMenuItem"
        Me.LaunchDownloadManagerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.LaunchDownloadManagerToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.LaunchDownloadManagerToolStripMenuItem.Text = "Launch Download Manager"
        '
        'ToolStripSeparator66
        '
        Me.ToolStripSeparator66.Name = "ToolStripSeparator66"
        Me.ToolStripSeparator66.Size = New System.Drawing.Size(158, 6)
        '
        'ProxyToolStripMenuItem
        '
        Me.ProxyToolStripMenuItem.Enabled = False
        Me.ProxyToolStripMenuItem.Name = "ProxyToolStripMenuItem"
        Me.ProxyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.ProxyToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ProxyToolStripMenuItem.Text = "Proxy"
        '
        'GameToolStripMenuItem
        '
        Me.GameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyGamesToolStripMenuItem})
        Me.GameToolStripMenuItem.Name = "GameToolStripMenuItem"
        Me.GameToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.GameToolStripMenuItem.Text = "Game"
        '
        'MyGamesToolStripMenuItem
        '
        Me.MyGamesToolStripMenuItem.Name = "MyGamesToolStripMenuItem"
        Me.MyGamesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.MyGamesToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.MyGamesToolStripMenuItem.Text = "My Games"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadFolderToolStripMenuItem, Me.ToolStripSeparator43, Me.AdminToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'DownloadFolderToolStripMenuItem
        '
        Me.DownloadFolderToolStripMenuItem.Enabled = False
        Me.DownloadFolderToolStripMenuItem.Name = "DownloadFolderToolStripMenuItem"
        Me.DownloadFolderToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DownloadFolderToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.DownloadFolderToolStripMenuItem.Text = "Download Folder"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(184, 6)
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminLoginToolStripMenuItem, Me.ToolStripSeparator44, Me.AdminStuffToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AdminToolStripMenuItem.Text = "Admin"
        '
        'AdminLoginToolStripMenuItem
        '
        Me.AdminLoginToolStripMenuItem.Name = "AdminLoginToolStripMenuItem"
        Me.AdminLoginToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AdminLoginToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AdminLoginToolStripMenuItem.Text = "Admin Login"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(158, 6)
        '
        'AdminStuffToolStripMenuItem
        '
        Me.AdminStuffToolStripMenuItem.Name = "AdminStuffToolStripMenuItem"
        Me.AdminStuffToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.AdminStuffToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AdminStuffToolStripMenuItem.Text = "Admin Stuff"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator2, Me.HelpToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStrip1.Font = New System.Drawing.Font("Impact", 8.25!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator20, Me.ToolStripButton4, Me.ToolStripSeparator21, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator22, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator23, Me.ToolStripButton9, Me.ToolStripSplitButton1, Me.ToolStripSeparator24, Me.ToolStripButton10, Me.ToolStripSplitButton2, Me.ToolStripButton12})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(753, 38)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.w256h2561390846445leftround256
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(33, 35)
        Me.ToolStripButton1.Text = "Back"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.forward1
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(49, 35)
        Me.ToolStripButton2.Text = "Forward"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.fileinfo
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(47, 35)
        Me.ToolStripButton4.Text = "File Info"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Enabled = False
        Me.ToolStripButton5.Image = My.Resources.Resources.Open_file
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(35, 35)
        Me.ToolStripButton5.Text = "Open"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.save
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(35, 35)
        Me.ToolStripButton6.Text = "Save"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.print
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(33, 35)
        Me.ToolStripButton7.Text = "Print"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.images
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(38, 35)
        Me.ToolStripButton8.Text = "Setup"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.Help
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton9.Text = "Help"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutWebToolStripMenuItem, Me.ToolStripSeparator25, Me.AboutClientToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.Resources.info
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(50, 35)
        Me.ToolStripSplitButton1.Text = "About"
        Me.ToolStripSplitButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'AboutWebToolStripMenuItem
        '
        Me.AboutWebToolStripMenuItem.Name = "AboutWebToolStripMenuItem"
        Me.AboutWebToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.AboutWebToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AboutWebToolStripMenuItem.Text = "About Web"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(162, 6)
        '
        'AboutClientToolStripMenuItem
        '
        Me.AboutClientToolStripMenuItem.Name = "AboutClientToolStripMenuItem"
        Me.AboutClientToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutClientToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AboutClientToolStripMenuItem.Text = "About Client"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Image = My.Resources.Resources.downloads
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(44, 35)
        Me.ToolStripButton10.Text = "Donate"
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetPasswordToolStripMenuItem, Me.ToolStripSeparator28, Me.LoginToolStripMenuItem2, Me.LoginWithToolStripMenuItem1, Me.ToolStripSeparator29, Me.CreateAccountToolStripMenuItem})
        Me.ToolStripSplitButton2.Image = My.Resources.Resources.myaccount
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(75, 35)
        Me.ToolStripSplitButton2.Text = "My Account"
        Me.ToolStripSplitButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResetPasswordToolStripMenuItem
        '
        Me.ResetPasswordToolStripMenuItem.Name = "ResetPasswordToolStripMenuItem"
        Me.ResetPasswordToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ResetPasswordToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ResetPasswordToolStripMenuItem.Text = "Reset Password"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(184, 6)
        '
        'LoginToolStripMenuItem2
        '
        Me.LoginToolStripMenuItem2.Name = "LoginToolStripMenuItem2"
        Me.LoginToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoginToolStripMenuItem2.Size = New System.Drawing.Size(187, 22)
        Me.LoginToolStripMenuItem2.Text = "Login"
        '
        'LoginWithToolStripMenuItem1
        '
        Me.LoginWithToolStripMenuItem1.Name = "LoginWithToolStripMenuItem1"
        Me.LoginWithToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.LoginWithToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.LoginWithToolStripMenuItem1.Text = "Login With"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(184, 6)
        '
        'CreateAccountToolStripMenuItem
        '
        Me.CreateAccountToolStripMenuItem.Name = "CreateAccountToolStripMenuItem"
        Me.CreateAccountToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.CreateAccountToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CreateAccountToolStripMenuItem.Text = "Register Account"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton12.Image = My.Resources.Resources.setting
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(38, 35)
        Me.ToolStripButton12.Text = "Setup"
        Me.ToolStripButton12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 62)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(753, 311)
        Me.WebBrowser1.TabIndex = 4
        Me.WebBrowser1.Url = New System.Uri("https://gamehub.example/help/", System.UriKind.Absolute)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 373)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Help"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents PreferenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripSeparator20 As ToolStripSeparator
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStripSeparator21 As ToolStripSeparator
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripSeparator22 As ToolStripSeparator
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripSeparator23 As ToolStripSeparator
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents AboutWebToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As ToolStripSeparator
    Friend WithEvents AboutClientToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As ToolStripSeparator
    Friend WithEvents ToolStripButton10 As ToolStripButton
    Friend WithEvents ToolStripButton12 As ToolStripButton
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents ToolStripSplitButton2 As ToolStripSplitButton
    Friend WithEvents ResetPasswordToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As ToolStripSeparator
    Friend WithEvents LoginToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents LoginWithToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As ToolStripSeparator
    Friend WithEvents CreateAccountToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DownloadFolderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator43 As ToolStripSeparator
    Friend WithEvents AdminToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AdminLoginToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator44 As ToolStripSeparator
    Friend WithEvents AdminStuffToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MyGamesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClientToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator65 As ToolStripSeparator
    Friend WithEvents MyAppsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AboutClientToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator55 As ToolStripSeparator
    Friend WithEvents LaunchClientAppsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator63 As ToolStripSeparator
    Friend WithEvents LaunchDownloadManagerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator66 As ToolStripSeparator
    Friend WithEvents ProxyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents SoundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadSoundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator68 As ToolStripSeparator
    Friend WithEvents SoundSetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThemeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadThemeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator75 As ToolStripSeparator
    Friend WithEvents XboxThemeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DarkThemeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LightThemeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator76 As ToolStripSeparator
    Friend WithEvents DefToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadBackgroundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator77 As ToolStripSeparator
    Friend WithEvents XboxBackgroundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CitiesBackgroundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator78 As ToolStripSeparator
    Friend WithEvents DefaultBackgroundToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator79 As ToolStripSeparator
    Friend WithEvents AboutPluginToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents HideMainbarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HideToolbarToolStripMenuItem As ToolStripMenuItem
End Class
