<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AchievementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideMainbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAppsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAppsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenAboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartAdBlockerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartVPNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartIPAddressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMoreModsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMoreMapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdaterSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyModsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MenuStrip1.Font = New System.Drawing.Font("Impact", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EditToolStripMenuItem, Me.ToolStripMenuItem3, Me.MyAppsToolStripMenuItem, Me.LibaryToolStripMenuItem, Me.FriendsToolStripMenuItem, Me.SteamToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(754, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FriendsToolStripMenuItem
        '
        Me.FriendsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AchievementsToolStripMenuItem, Me.ToolStripSeparator2, Me.GamesToolStripMenuItem, Me.ToolStripSeparator12, Me.MyModsToolStripMenuItem})
        Me.FriendsToolStripMenuItem.Name = "FriendsToolStripMenuItem"
        Me.FriendsToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.FriendsToolStripMenuItem.Text = "Friends"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.WindowsToolStripMenuItem.Text = "Windows"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.HelpToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Enabled = False
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Enabled = False
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AchievementsToolStripMenuItem
        '
        Me.AchievementsToolStripMenuItem.Enabled = False
        Me.AchievementsToolStripMenuItem.Name = "AchievementsToolStripMenuItem"
        Me.AchievementsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.AchievementsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AchievementsToolStripMenuItem.Text = "Achievements"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(186, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunAsToolStripMenuItem, Me.ToolStripSeparator7, Me.PrintToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator8, Me.QuitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'RunAsToolStripMenuItem
        '
        Me.RunAsToolStripMenuItem.Name = "RunAsToolStripMenuItem"
        Me.RunAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RunAsToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.RunAsToolStripMenuItem.Text = "Run As Administrator"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(225, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Enabled = False
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(225, 6)
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator5, Me.CopyToolStripMenuItem, Me.CutToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator3, Me.PreferenceToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Enabled = False
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Enabled = False
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(167, 6)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Enabled = False
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Enabled = False
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Enabled = False
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'PreferenceToolStripMenuItem
        '
        Me.PreferenceToolStripMenuItem.Enabled = False
        Me.PreferenceToolStripMenuItem.Name = "PreferenceToolStripMenuItem"
        Me.PreferenceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.PreferenceToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PreferenceToolStripMenuItem.Text = "Preference"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideMainbarToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem3.Text = "View"
        '
        'HideMainbarToolStripMenuItem
        '
        Me.HideMainbarToolStripMenuItem.Name = "HideMainbarToolStripMenuItem"
        Me.HideMainbarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.HideMainbarToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.HideMainbarToolStripMenuItem.Text = "Hide Mainbar"
        '
        'MyAppsToolStripMenuItem
        '
        Me.MyAppsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyAppsToolStripMenuItem1, Me.MyServiceToolStripMenuItem, Me.ToolStripSeparator4, Me.ClientSetupToolStripMenuItem})
        Me.MyAppsToolStripMenuItem.Name = "MyAppsToolStripMenuItem"
        Me.MyAppsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MyAppsToolStripMenuItem.Text = "Client"
        '
        'MyAppsToolStripMenuItem1
        '
        Me.MyAppsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenClientToolStripMenuItem, Me.ToolStripSeparator9, Me.OpenAboutToolStripMenuItem})
        Me.MyAppsToolStripMenuItem1.Name = "MyAppsToolStripMenuItem1"
        Me.MyAppsToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.MyAppsToolStripMenuItem1.Text = "My Apps"
        '
        'OpenClientToolStripMenuItem
        '
        Me.OpenClientToolStripMenuItem.Enabled = False
        Me.OpenClientToolStripMenuItem.Name = "OpenClientToolStripMenuItem"
        Me.OpenClientToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.OpenClientToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.OpenClientToolStripMenuItem.Text = "Open Client"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(172, 6)
        '
        'OpenAboutToolStripMenuItem
        '
        Me.OpenAboutToolStripMenuItem.Enabled = False
        Me.OpenAboutToolStripMenuItem.Name = "OpenAboutToolStripMenuItem"
        Me.OpenAboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.OpenAboutToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.OpenAboutToolStripMenuItem.Text = "Open About"
        '
        'MyServiceToolStripMenuItem
        '
        Me.MyServiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartAdBlockerToolStripMenuItem, Me.ToolStripSeparator10, Me.StartVPNToolStripMenuItem, Me.ToolStripSeparator11, Me.StartIPAddressToolStripMenuItem})
        Me.MyServiceToolStripMenuItem.Name = "MyServiceToolStripMenuItem"
        Me.MyServiceToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.MyServiceToolStripMenuItem.Text = "My Service"
        '
        'StartAdBlockerToolStripMenuItem
        '
        Me.StartAdBlockerToolStripMenuItem.Enabled = False
        Me.StartAdBlockerToolStripMenuItem.Name = "StartAdBlockerToolStripMenuItem"
        Me.StartAdBlockerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.StartAdBlockerToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.StartAdBlockerToolStripMenuItem.Text = "Start Ad Blocker"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(193, 6)
        '
        'StartVPNToolStripMenuItem
        '
        Me.StartVPNToolStripMenuItem.Enabled = False
        Me.StartVPNToolStripMenuItem.Name = "StartVPNToolStripMenuItem"
        Me.StartVPNToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.StartVPNToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.StartVPNToolStripMenuItem.Text = "Start VPN"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(193, 6)
        '
        'StartIPAddressToolStripMenuItem
        '
        Me.StartIPAddressToolStripMenuItem.Enabled = False
        Me.StartIPAddressToolStripMenuItem.Name = "StartIPAddressToolStripMenuItem"
        Me.StartIPAddressToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.StartIPAddressToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.StartIPAddressToolStripMenuItem.Text = "Start IP Address"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        'ClientSetupToolStripMenuItem
        '
        Me.ClientSetupToolStripMenuItem.Enabled = False
        Me.ClientSetupToolStripMenuItem.Name = "ClientSetupToolStripMenuItem"
        Me.ClientSetupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.ClientSetupToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ClientSetupToolStripMenuItem.Text = "Client Setup"
        '
        'LibaryToolStripMenuItem
        '
        Me.LibaryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetMoreModsToolStripMenuItem, Me.GetMoreMapsToolStripMenuItem, Me.ToolStripSeparator6, Me.UpdaterSetupToolStripMenuItem})
        Me.LibaryToolStripMenuItem.Name = "LibaryToolStripMenuItem"
        Me.LibaryToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.LibaryToolStripMenuItem.Text = "Library"
        '
        'GetMoreModsToolStripMenuItem
        '
        Me.GetMoreModsToolStripMenuItem.Enabled = False
        Me.GetMoreModsToolStripMenuItem.Name = "GetMoreModsToolStripMenuItem"
        Me.GetMoreModsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.GetMoreModsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.GetMoreModsToolStripMenuItem.Text = "Get More Mods"
        '
        'GetMoreMapsToolStripMenuItem
        '
        Me.GetMoreMapsToolStripMenuItem.Enabled = False
        Me.GetMoreMapsToolStripMenuItem.Name = "GetMoreMapsToolStripMenuItem"
        Me.GetMoreMapsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.GetMoreMapsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.GetMoreMapsToolStripMenuItem.Text = "Get More Maps"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(193, 6)
        '
        'UpdaterSetupToolStripMenuItem
        '
        Me.UpdaterSetupToolStripMenuItem.Enabled = False
        Me.UpdaterSetupToolStripMenuItem.Name = "UpdaterSetupToolStripMenuItem"
        Me.UpdaterSetupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.UpdaterSetupToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.UpdaterSetupToolStripMenuItem.Text = "Updater Setup"
        '
        'GamesToolStripMenuItem
        '
        Me.GamesToolStripMenuItem.Enabled = False
        Me.GamesToolStripMenuItem.Name = "GamesToolStripMenuItem"
        Me.GamesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GamesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.GamesToolStripMenuItem.Text = "My Games"
        '
        'SteamToolStripMenuItem
        '
        Me.SteamToolStripMenuItem.Name = "SteamToolStripMenuItem"
        Me.SteamToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.SteamToolStripMenuItem.Text = "Steam"
        '
        'MyModsToolStripMenuItem
        '
        Me.MyModsToolStripMenuItem.Enabled = False
        Me.MyModsToolStripMenuItem.Name = "MyModsToolStripMenuItem"
        Me.MyModsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MyModsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.MyModsToolStripMenuItem.Text = "My Mods"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(186, 6)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(754, 343)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "GarvoRo v1.0.0 beta 1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FriendsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AchievementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PreferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideMainbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyAppsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyAppsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenAboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartAdBlockerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartVPNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartIPAddressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClientSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LibaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMoreModsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMoreMapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdaterSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GamesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MyModsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
