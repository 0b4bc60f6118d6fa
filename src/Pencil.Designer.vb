Partial Public Class Pencil
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pencil))
        Me.miniviewU = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        pencilContext = New System.Windows.Forms.ContextMenuStrip(_components)
        Me.openSite = New System.Windows.Forms.ToolStripMenuItem
        Me.exportXML = New System.Windows.Forms.ToolStripMenuItem
        Me.clearT = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.miniview = New System.Windows.Forms.ToolStripMenuItem
        Me.hideView = New System.Windows.Forms.ToolStripMenuItem
        Me.trayview = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.reportMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.aboutMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.helpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.keysSetupMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.shareMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.showCorrectItem = New System.Windows.Forms.ToolStripMenuItem
        Me.extraMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.autoStrt = New System.Windows.Forms.ToolStripMenuItem
        Me.optionsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.wwwlink = New System.Windows.Forms.ToolStripMenuItem
        Me.aboutApp = New System.Windows.Forms.ToolStripMenuItem
        Me.homeLink = New System.Windows.Forms.ToolStripMenuItem
        Me.aboutItem = New System.Windows.Forms.ToolStripMenuItem
        Me.exitmenu = New System.Windows.Forms.ToolStripMenuItem
        Me.supportMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.helpItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.closeOption = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.label22 = New System.Windows.Forms.Label
        Me.close = New System.Windows.Forms.Button
        Me.notice = New System.Windows.Forms.NotifyIcon(_components)
        Me.notifyMenu = New System.Windows.Forms.ContextMenuStrip(_components)
        Me.intelView = New System.Windows.Forms.ToolStripMenuItem
        Me.aboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.helpMenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.closingText = New System.Windows.Forms.ToolStripMenuItem
        Me.keylogger = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.wordPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.word11 = New System.Windows.Forms.Label
        Me.word22 = New System.Windows.Forms.Label
        Me.word33 = New System.Windows.Forms.Label
        Me.word44 = New System.Windows.Forms.Label
        Me.word55 = New System.Windows.Forms.Label
        Me.word66 = New System.Windows.Forms.Label
        Me.mini = New System.Windows.Forms.Panel
        Me.miniClose = New System.Windows.Forms.Button
        Me.secondPanel = New System.Windows.Forms.Panel
        Me.letterText = New System.Windows.Forms.TextBox
        Me.flowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.tray = New System.Windows.Forms.Panel
        Me.mainPanel = New System.Windows.Forms.Panel
        Me.cancelTray = New System.Windows.Forms.Button
        Me.viewTray = New System.Windows.Forms.Button
        Me.trayClose = New System.Windows.Forms.Button
        Me.trayTimer = New System.Windows.Forms.Timer(Me._components)
        Me.miniTimer = New System.Windows.Forms.Timer(Me._components)
        Me.faultsTimer = New System.Windows.Forms.Timer(Me._components)
        Me.txtMain = New System.Windows.Forms.TextBox
        Me.modeIndicator = New System.Windows.Forms.Label
        Me.displaySecondary = New System.Windows.Forms.TextBox
        Me.displaySuggest = New System.Windows.Forms.Label
        Me.displayMain = New System.Windows.Forms.Label
        Me.hides = New System.Windows.Forms.Button
        Me.btnKeyboard = New System.Windows.Forms.Button
        Me.btnSettings = New System.Windows.Forms.Button
        Me.shc = New System.Windows.Forms.Panel
        Me.labelPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.labelQWERTY2 = New System.Windows.Forms.Label
        Me.labelPTK2 = New System.Windows.Forms.Label
        Me.labelADDHCHEH2 = New System.Windows.Forms.Label
        Me.labelQWERTY3 = New System.Windows.Forms.Label
        Me.labelKBDD2 = New System.Windows.Forms.Label
        Me.labelquestion2 = New System.Windows.Forms.Label
        Me.textView = New System.Windows.Forms.TextBox
        Me.translate_Text = New System.Windows.Forms.Label
        Me.language_Detected = New System.Windows.Forms.Label
        Me.language_DetectedByTranslate = New System.Windows.Forms.Label
        Me.turnOnOffIndicator = New System.Windows.Forms.Label
        Me.miniviewAutoSuggestButton = New System.Windows.Forms.Button
        Me.miniviewHistoryTimer = New System.Windows.Forms.Timer(Me._components)
        Me._10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me._30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me._50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me._70ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me._90ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lockPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pencilContext.SuspendLayout()
        Me.notifyMenu.SuspendLayout()
        Me.wordPanel.SuspendLayout()
        Me.mini.SuspendLayout()
        Me.secondPanel.SuspendLayout()
        Me.shc.SuspendLayout()
        Me.labelPanel.SuspendLayout()
        Me.flowLayoutPanel3.SuspendLayout()
        Me.tray.SuspendLayout()
        Me.mainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'miniviewU
        '
        Me.miniviewU.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.miniviewU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.miniviewU.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.miniviewU.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.miniviewU.FlatAppearance.BorderSize = 0
        Me.miniviewU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.miniviewU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.miniviewU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.miniviewU.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.miniviewU.Image = Global.App.Resources2.miniviewU
        Me.miniviewU.Location = New System.Drawing.Point(4, 5)
        Me.miniviewU.Name = "miniviewU"
        Me.miniviewU.Size = New System.Drawing.Size(23, 13)
        Me.miniviewU.TabIndex = 2
        Me.miniviewU.TabStop = False
        Me.miniviewU.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CloseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CloseButton.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CloseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(26, 5)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(21, 13)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.TabStop = False
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'pencilContext
        '
        Me.pencilContext.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pencilContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.openSite, Me.exportXML, Me.clearT, Me.ToolStripSeparator4, Me.miniview, Me.hideView, Me.trayview, Me.ToolStripSeparator1, Me.reportMenu, Me.optionsMenu, Me.ToolStripSeparator6, Me.wwwlink, Me.aboutItem, Me.exitmenu, Me.supportMenu, Me.helpItem, Me.ToolStripSeparator2, Me.closeOption})
        Me.pencilContext.Name = "Menu"
        Me.pencilContext.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.pencilContext.Size = New System.Drawing.Size(172, 412)
        '
        'openSite
        '
        Me.openSite.ForeColor = System.Drawing.Color.LightGray
        Me.openSite.Image = Global.App.Resources2.google
        Me.openSite.Name = "openSite"
        Me.openSite.Size = New System.Drawing.Size(171, 22)
        Me.openSite.Text = "Open Site    (F9)"
        '
        'exportXML
        '
        Me.exportXML.ForeColor = System.Drawing.Color.LightGray
        Me.exportXML.Image = Global.App.Resources2.book
        Me.exportXML.Name = "exportXML"
        Me.exportXML.Size = New System.Drawing.Size(171, 22)
        Me.exportXML.Text = "Export Words to Xml"
        '
        'clearT
        '
        Me.clearT.ForeColor = System.Drawing.Color.LightGray
        Me.clearT.Image = Global.App.Resources2.clearText
        Me.clearT.Name = "clearT"
        Me.clearT.ShortcutKeyDisplayString = ""
        Me.clearT.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C
        Me.clearT.Size = New System.Drawing.Size(171, 22)
        Me.clearT.Text = "Clear text    (Ctrl + C)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(167, 6)
        '
        'miniview
        '
        Me.miniview.ForeColor = System.Drawing.Color.LightGray
        Me.miniview.Image = Global.App.Resources2.tray
        Me.miniview.Name = "miniview"
        Me.miniview.Size = New System.Drawing.Size(171, 22)
        Me.miniview.Text = "Open View   (F12)"
        '
        'hideView
        '
        Me.hideView.BackColor = System.Drawing.Color.Transparent
        Me.hideView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.hideView.ForeColor = System.Drawing.Color.LightGray
        Me.hideView.Image = Global.App.Resources2.aid
        Me.hideView.Name = "hideView"
        Me.hideView.Size = New System.Drawing.Size(171, 22)
        Me.hideView.Text = "Hide View"
        '
        'trayview
        '
        Me.trayview.ForeColor = System.Drawing.Color.LightGray
        Me.trayview.Image = Global.App.Resources2.myKeyboard
        Me.trayview.Name = "trayview"
        Me.trayview.Size = New System.Drawing.Size(171, 22)
        Me.trayview.Text = "Open Tray View"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'reportMenu
        '
        Me.reportMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aboutMenu, Me.AlwaysOnTopToolStripMenuItem, Me.autoStrt})
        Me.reportMenu.ForeColor = System.Drawing.Color.LightGray
        Me.reportMenu.Image = Global.App.Resources2.screen
        Me.reportMenu.ImageTransparentColor = System.Drawing.Color.White
        Me.reportMenu.Name = "reportMenu"
        Me.reportMenu.Size = New System.Drawing.Size(171, 22)
        Me.reportMenu.Text = "Report Options"
        '
        'aboutMenu
        '
        Me.aboutMenu.BackColor = System.Drawing.Color.DimGray
        Me.aboutMenu.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.aboutMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.helpMenu, Me.keysSetupMenu, Me.shareMenu, Me.showCorrectItem, Me.extraMenu})
        Me.aboutMenu.ForeColor = System.Drawing.Color.LightGray
        Me.aboutMenu.Name = "aboutMenu"
        Me.aboutMenu.Size = New System.Drawing.Size(171, 22)
        Me.aboutMenu.Text = "Report About  (F4)"
        '
        'helpMenu
        '
        Me.helpMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.helpMenu.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.helpMenu.ForeColor = System.Drawing.Color.LightGray
        Me.helpMenu.Name = "helpMenu"
        Me.helpMenu.Size = New System.Drawing.Size(171, 22)
        Me.helpMenu.Text = "Report Help   (F5)"
        '
        'keysSetupMenu
        '
        Me.keysSetupMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.keysSetupMenu.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.keysSetupMenu.ForeColor = System.Drawing.Color.LightGray
        Me.keysSetupMenu.Name = "keysSetupMenu"
        Me.keysSetupMenu.Size = New System.Drawing.Size(171, 22)
        Me.keysSetupMenu.Text = "Set-up Keys     (F6)"
        '
        'shareMenu
        '
        Me.shareMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.shareMenu.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.shareMenu.ForeColor = System.Drawing.Color.LightGray
        Me.shareMenu.Name = "shareMenu"
        Me.shareMenu.Size = New System.Drawing.Size(171, 22)
        Me.shareMenu.Text = "Share App      (F7)"
        '
        'showCorrectItem
        '
        Me.showCorrectItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.showCorrectItem.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.showCorrectItem.ForeColor = System.Drawing.Color.LightGray
        Me.showCorrectItem.Name = "showCorrectItem"
        Me.showCorrectItem.Size = New System.Drawing.Size(171, 22)
        Me.showCorrectItem.Text = "Compare     (F8)"
        '
        'extraMenu
        '
        Me.extraMenu.BackColor = System.Drawing.Color.FromArgb(App.EmbeddedData.ReadInt32(3856), App.EmbeddedData.ReadInt32(3860), App.EmbeddedData.ReadInt32(3864))
        Me.extraMenu.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.extraMenu.ForeColor = System.Drawing.Color.LightGray
        Me.extraMenu.Name = "extraMenu"
        Me.extraMenu.Size = New System.Drawing.Size(App.EmbeddedData.ReadInt32(3868), App.EmbeddedData.ReadInt32(3872))
        Me.extraMenu.Text = App.StringTable.ReadString(31592)
        '
        'onTop
        '
        Me.AlwaysOnTopToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.AlwaysOnTopToolStripMenuItem.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.AlwaysOnTopToolStripMenuItem.Checked = True
        Me.AlwaysOnTopToolStripMenuItem.CheckOnClick = True
        Me.AlwaysOnTopToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlwaysOnTopToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me.AlwaysOnTopToolStripMenuItem.Name = "onTop"
        Me.AlwaysOnTopToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AlwaysOnTopToolStripMenuItem.Text = "Always on Top"
        '
        'autoStrt
        '
        Me.autoStrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.autoStrt.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.autoStrt.CheckOnClick = True
        Me.autoStrt.ForeColor = System.Drawing.Color.LightGray
        Me.autoStrt.Name = "autoStrt"
        Me.autoStrt.Size = New System.Drawing.Size(171, 22)
        Me.autoStrt.Text = "Auto Start Up"
        '
        'optionsMenu
        '
        Me.optionsMenu.BackColor = System.Drawing.Color.Transparent
        Me.optionsMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.optionsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._10ToolStripMenuItem, Me._30ToolStripMenuItem, Me._50ToolStripMenuItem, Me._70ToolStripMenuItem, Me._90ToolStripMenuItem, Me.lockPositionToolStripMenuItem})
        Me.optionsMenu.ForeColor = System.Drawing.Color.LightGray
        Me.optionsMenu.Image = Global.App.Resources2.settings
        Me.optionsMenu.Name = "optionsMenu"
        Me.optionsMenu.Size = New System.Drawing.Size(171, 22)
        Me.optionsMenu.Text = "Options"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(167, 6)
        '
        'wwwlink
        '
        Me.wwwlink.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aboutApp, Me.homeLink})
        Me.wwwlink.ForeColor = System.Drawing.Color.LightGray
        Me.wwwlink.Image = Global.App.Resources2.globe
        Me.wwwlink.Name = "wwwlink"
        Me.wwwlink.Size = New System.Drawing.Size(171, 22)
        Me.wwwlink.Text = App.StringTable.ReadString(31921)
        '
        'aboutApp
        '
        Me.aboutApp.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.aboutApp.ForeColor = System.Drawing.Color.LightGray
        Me.aboutApp.Name = "aboutApp"
        Me.aboutApp.Size = New System.Drawing.Size(171, 22)
        Me.aboutApp.Text = App.StringTable.ReadString(32007)
        '
        'homeLink
        '
        Me.homeLink.BackgroundImage = Global.App.Resources2.menu_backbground
        Me.homeLink.ForeColor = System.Drawing.Color.LightGray
        Me.homeLink.Image = Global.App.Resources2.home
        Me.homeLink.Name = "homeLink"
        Me.homeLink.Size = New System.Drawing.Size(171, 22)
        Me.homeLink.Text = App.StringTable.ReadString(32133)
        '
        'aboutItem
        '
        Me.aboutItem.BackColor = System.Drawing.Color.Transparent
        Me.aboutItem.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(3988), System.Windows.Forms.ImageLayout)
        Me.aboutItem.ForeColor = System.Drawing.Color.LightGray
        Me.aboutItem.Image = Global.App.Resources2.question
        Me.aboutItem.Name = "aboutItem"
        Me.aboutItem.Size = New System.Drawing.Size(171, 22)
        Me.aboutItem.Text = "About"
        '
        'exitmenu
        '
        Me.exitmenu.ForeColor = System.Drawing.Color.LightGray
        Me.exitmenu.Image = Global.App.Resources2.report
        Me.exitmenu.Name = "exitmenu"
        Me.exitmenu.Size = New System.Drawing.Size(171, 22)
        Me.exitmenu.Text = App.StringTable.ReadString(32293)
        '
        'supportMenu
        '
        Me.supportMenu.ForeColor = System.Drawing.Color.LightGray
        Me.supportMenu.Image = Global.App.Resources2.heart
        Me.supportMenu.Name = "supportMenu"
        Me.supportMenu.Size = New System.Drawing.Size(App.EmbeddedData.ReadInt32(4008), App.EmbeddedData.ReadInt32(4012))
        Me.supportMenu.Text = App.StringTable.ReadString(32373)
        '
        'helpItem
        '
        Me.helpItem.BackColor = System.Drawing.Color.Transparent
        Me.helpItem.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(4016), System.Windows.Forms.ImageLayout)
        Me.helpItem.ForeColor = System.Drawing.Color.LightGray
        Me.helpItem.Image = Global.App.Resources2.user
        Me.helpItem.Name = "helpItem"
        Me.helpItem.Size = New System.Drawing.Size(App.EmbeddedData.ReadInt32(4020), App.EmbeddedData.ReadInt32(4024))
        Me.helpItem.Text = "Show Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(167, 6)
        '
        'closeOption
        '
        Me.closeOption.BackColor = System.Drawing.Color.Transparent
        Me.closeOption.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(4036), System.Windows.Forms.ImageLayout)
        Me.closeOption.ForeColor = System.Drawing.Color.LightGray
        Me.closeOption.Image = Global.App.Resources2.exitButton
        Me.closeOption.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.closeOption.Name = "closeOption"
        Me.closeOption.Size = New System.Drawing.Size(171, 22)
        Me.closeOption.Text = "Close All"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label1.ContextMenuStrip = Me.pencilContext
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(713, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label22
        '
        Me.label22.BackColor = System.Drawing.Color.Transparent
        Me.label22.ContextMenuStrip = Me.pencilContext
        Me.label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.label22.Font = New System.Drawing.Font(App.StringTable.ReadString(32587), 18.75!)
        Me.label22.ForeColor = System.Drawing.Color.Black
        Me.label22.Location = New System.Drawing.Point(453, 11)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(175, 28)
        Me.label22.TabIndex = 5
        Me.label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label22.Visible = False
        '
        'close
        '
        Me.close.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.close.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.close.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.close.FlatAppearance.BorderSize = 0
        Me.close.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.close.Font = New System.Drawing.Font(App.StringTable.ReadString(32587), 18.75!)
        Me.close.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.close.Image = CType(resources.GetObject("close.Image"), System.Drawing.Image)
        Me.close.Location = New System.Drawing.Point(402, 11)
        Me.close.Name = "close"
        Me.close.Size = New System.Drawing.Size(30, 30)
        Me.close.TabIndex = 6
        Me.close.TabStop = False
        Me.close.UseVisualStyleBackColor = False
        '
        'notice
        '
        Me.notice.ContextMenuStrip = Me.notifyMenu
        Me.notice.Icon = CType(resources.GetObject("notice.Icon"), System.Drawing.Icon)
        Me.notice.Text = "Pencil"
        Me.notice.Visible = True
        '
        'notifyMenu
        '
        Me.notifyMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.notifyMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.notifyMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.intelView, Me.aboutToolStripMenuItem, Me.helpMenuView, Me.closingText})
        Me.notifyMenu.Name = "notifyMenu"
        Me.notifyMenu.RenderMode = CType(App.EmbeddedData.ReadInt32(4224), System.Windows.Forms.ToolStripRenderMode)
        Me.notifyMenu.Size = New System.Drawing.Size(162, 92)
        '
        'intelView
        '
        Me.intelView.Enabled = False
        Me.intelView.ForeColor = System.Drawing.Color.LightGray
        Me.intelView.Image = Global.App.Resources2.screen
        Me.intelView.Name = "intelView"
        Me.intelView.Size = New System.Drawing.Size(161, 22)
        Me.intelView.Text = "Show Stats"
        '
        'aboutToolStripMenuItem
        '
        Me.aboutToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.aboutToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me.aboutToolStripMenuItem.Image = Global.App.Resources2.question
        Me.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem"
        Me.aboutToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.aboutToolStripMenuItem.Text = "About"
        '
        'helpMenuView
        '
        Me.helpMenuView.BackColor = System.Drawing.Color.Transparent
        Me.helpMenuView.ForeColor = System.Drawing.Color.LightGray
        Me.helpMenuView.Image = Global.App.Resources2.user
        Me.helpMenuView.Name = "helpMenuView"
        Me.helpMenuView.Size = New System.Drawing.Size(161, 22)
        Me.helpMenuView.Text = "Show Help"
        '
        'closingText
        '
        Me.closingText.BackColor = System.Drawing.Color.Transparent
        Me.closingText.ForeColor = System.Drawing.Color.LightGray
        Me.closingText.Image = Global.App.Resources2.exitButton
        Me.closingText.Name = "closingText"
        Me.closingText.Size = New System.Drawing.Size(161, 22)
        Me.closingText.Text = "Close All"
        '
        'keylogger
        '
        Me.keylogger.BackColor = System.Drawing.Color.WhiteSmoke
        Me.keylogger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.keylogger.Enabled = False
        Me.keylogger.Location = New System.Drawing.Point(3, 6)
        Me.keylogger.MaxLength = 1
        Me.keylogger.Name = "keylogger"
        Me.keylogger.ShortcutsEnabled = False
        Me.keylogger.Size = New System.Drawing.Size(43, 32)
        Me.keylogger.TabIndex = 8
        Me.keylogger.TabStop = False
        Me.keylogger.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label2.ContextMenuStrip = Me.pencilContext
        Me.Label2.FlatStyle = CType(App.EmbeddedData.ReadInt32(4332), System.Windows.Forms.FlatStyle)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 21.0!, CType(App.EmbeddedData.ReadInt32(4340), System.Drawing.FontStyle))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(398, -53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 47)
        Me.Label2.TabIndex = 9
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wordPanel
        '
        Me.wordPanel.AutoSize = True
        Me.wordPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.wordPanel.Controls.Add(Me.word11)
        Me.wordPanel.Controls.Add(Me.word22)
        Me.wordPanel.Controls.Add(Me.word33)
        Me.wordPanel.Controls.Add(Me.word44)
        Me.wordPanel.Controls.Add(Me.word55)
        Me.wordPanel.Controls.Add(Me.word66)
        Me.wordPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.wordPanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.wordPanel.Location = New System.Drawing.Point(449, 0)
        Me.wordPanel.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.wordPanel.Name = "wordPanel"
        Me.wordPanel.Size = New System.Drawing.Size(537, 35)
        Me.wordPanel.TabIndex = 13
        '
        'word11
        '
        Me.word11.AutoEllipsis = True
        Me.word11.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.word11.Font = New System.Drawing.Font("Segoe UI", 17.25!, System.Drawing.FontStyle.Regular)
        Me.word11.ForeColor = System.Drawing.Color.AliceBlue
        Me.word11.Image = Global.App.Resources2.guess1
        Me.word11.Location = New System.Drawing.Point(452, 0)
        Me.word11.Name = "word11"
        Me.word11.Size = New System.Drawing.Size(85, 35)
        Me.word11.TabIndex = 0
        Me.word11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.word11.Visible = False
        '
        'word22
        '
        Me.word22.AutoEllipsis = True
        Me.word22.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.word22.Font = New System.Drawing.Font("Segoe UI", 17.25!, System.Drawing.FontStyle.Regular)
        Me.word22.ForeColor = System.Drawing.Color.AliceBlue
        Me.word22.Image = Global.App.Resources2.guess2
        Me.word22.Location = New System.Drawing.Point(367, 0)
        Me.word22.Name = "word22"
        Me.word22.Size = New System.Drawing.Size(85, 35)
        Me.word22.TabIndex = 1
        Me.word22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.word22.Visible = False
        '
        'word33
        '
        Me.word33.AutoEllipsis = True
        Me.word33.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.word33.Font = New System.Drawing.Font("Segoe UI", 17.25!, System.Drawing.FontStyle.Regular)
        Me.word33.ForeColor = System.Drawing.Color.AliceBlue
        Me.word33.Image = Global.App.Resources2.guess3
        Me.word33.Location = New System.Drawing.Point(282, 0)
        Me.word33.Name = "word33"
        Me.word33.Size = New System.Drawing.Size(85, 35)
        Me.word33.TabIndex = 2
        Me.word33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.word33.Visible = False
        '
        'word44
        '
        Me.word44.AutoEllipsis = True
        Me.word44.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.word44.Font = New System.Drawing.Font("Segoe UI", 17.25!, System.Drawing.FontStyle.Regular)
        Me.word44.ForeColor = System.Drawing.Color.AliceBlue
        Me.word44.Image = Global.App.Resources2.guess4
        Me.word44.Location = New System.Drawing.Point(197, 0)
        Me.word44.Name = "word44"
        Me.word44.Size = New System.Drawing.Size(85, 35)
        Me.word44.TabIndex = 3
        Me.word44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.word44.Visible = False
        '
        'word55
        '
        Me.word55.AutoEllipsis = True
        Me.word55.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.word55.Font = New System.Drawing.Font("Segoe UI", 17.25!, System.Drawing.FontStyle.Regular)
        Me.word55.ForeColor = System.Drawing.Color.AliceBlue
        Me.word55.Image = Global.App.Resources2.guess5
        Me.word55.Location = New System.Drawing.Point(112, 0)
        Me.word55.Name = "word55"
        Me.word55.Size = New System.Drawing.Size(85, 35)
        Me.word55.TabIndex = 4
        Me.word55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.word55.Visible = False
        '
        'word66
        '
        Me.word66.AutoEllipsis = True
        Me.word66.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.word66.Font = New System.Drawing.Font("Segoe UI", 17.25!, System.Drawing.FontStyle.Regular)
        Me.word66.ForeColor = System.Drawing.Color.AliceBlue
        Me.word66.Image = Global.App.Resources2.guess6
        Me.word66.Location = New System.Drawing.Point(27, 0)
        Me.word66.Name = "word66"
        Me.word66.Size = New System.Drawing.Size(85, 35)
        Me.word66.TabIndex = 5
        Me.word66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.word66.Visible = False
        '
        'mini
        '
        Me.mini.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.mini.Controls.Add(Me.miniClose)
        Me.mini.Controls.Add(Me.close)
        Me.mini.Controls.Add(Me.CloseButton)
        Me.mini.Controls.Add(Me.miniviewU)
        Me.mini.Dock = System.Windows.Forms.DockStyle.Right
        Me.mini.Location = New System.Drawing.Point(986, 0)
        Me.mini.Margin = New System.Windows.Forms.Padding(0)
        Me.mini.Name = "mini"
        Me.mini.Size = New System.Drawing.Size(51, 35)
        Me.mini.TabIndex = 14
        '
        'miniClose
        '
        Me.miniClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.miniClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.miniClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.miniClose.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.miniClose.FlatAppearance.BorderSize = 0
        Me.miniClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.miniClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.miniClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.miniClose.Font = New System.Drawing.Font(App.StringTable.ReadString(32587), App.EmbeddedData.ReadSingle(4804))
        Me.miniClose.ForeColor = System.Drawing.Color.Black
        Me.miniClose.Image = CType(resources.GetObject("miniClose.Image"), System.Drawing.Image)
        Me.miniClose.ImeMode = System.Windows.Forms.ImeMode.On
        Me.miniClose.Location = New System.Drawing.Point(26, 18)
        Me.miniClose.Name = "miniClose"
        Me.miniClose.Size = New System.Drawing.Size(21, 13)
        Me.miniClose.TabIndex = 0
        Me.miniClose.TabStop = False
        Me.miniClose.UseVisualStyleBackColor = False
        '
        'secondPanel
        '
        Me.secondPanel.AutoSize = True
        Me.secondPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.secondPanel.Controls.Add(Me.Label1)
        Me.secondPanel.Controls.Add(Me.Label2)
        Me.secondPanel.Controls.Add(Me.keylogger)
        Me.secondPanel.Controls.Add(Me.letterText)
        Me.secondPanel.Controls.Add(Me.txtMain)
        Me.secondPanel.Controls.Add(Me.modeIndicator)
        Me.secondPanel.Controls.Add(Me.displaySecondary)
        Me.secondPanel.Controls.Add(Me.displaySuggest)
        Me.secondPanel.Controls.Add(Me.displayMain)
        Me.secondPanel.Controls.Add(Me.hides)
        Me.secondPanel.Controls.Add(Me.btnKeyboard)
        Me.secondPanel.Controls.Add(Me.btnSettings)
        Me.secondPanel.Controls.Add(Me.shc)
        Me.secondPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.secondPanel.Location = New System.Drawing.Point(399, 0)
        Me.secondPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.secondPanel.Name = "secondPanel"
        Me.secondPanel.Size = New System.Drawing.Size(50, 35)
        Me.secondPanel.TabIndex = 15
        '
        'letterText
        '
        Me.letterText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.letterText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.letterText.Enabled = False
        Me.letterText.Location = New System.Drawing.Point(511, 3)
        Me.letterText.MaxLength = 6
        Me.letterText.Name = "letterText"
        Me.letterText.ShortcutsEnabled = False
        Me.letterText.Size = New System.Drawing.Size(123, 29)
        Me.letterText.TabIndex = 16
        Me.letterText.TabStop = False
        Me.letterText.Visible = False
        '
        'flowLayoutPanel3
        '
        Me.flowLayoutPanel3.AutoSize = True
        Me.flowLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.flowLayoutPanel3.Controls.Add(Me.secondPanel)
        Me.flowLayoutPanel3.Controls.Add(Me.wordPanel)
        Me.flowLayoutPanel3.Controls.Add(Me.mini)
        Me.flowLayoutPanel3.Controls.Add(Me.tray)
        Me.flowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.None
        Me.flowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.flowLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.flowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.flowLayoutPanel3.Name = "flowLayoutPanel3"
        Me.flowLayoutPanel3.Size = New System.Drawing.Size(1037, 35)
        Me.flowLayoutPanel3.TabIndex = 17
        '
        'tray
        '
        Me.tray.BackColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.tray.Controls.Add(Me.mainPanel)
        Me.tray.Dock = System.Windows.Forms.DockStyle.Top
        Me.tray.Location = New System.Drawing.Point(0, 0)
        Me.tray.Margin = New System.Windows.Forms.Padding(0)
        Me.tray.Name = "tray"
        Me.tray.Size = New System.Drawing.Size(1037, 31)
        Me.tray.TabIndex = 18
        Me.tray.Visible = False
        '
        'mainPanel
        '
        Me.mainPanel.BackColor = System.Drawing.Color.FromArgb(App.EmbeddedData.ReadInt32(5032), App.EmbeddedData.ReadInt32(5036), App.EmbeddedData.ReadInt32(5040))
        Me.mainPanel.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(5044), System.Windows.Forms.ImageLayout)
        Me.mainPanel.Controls.Add(Me.cancelTray)
        Me.mainPanel.Controls.Add(Me.viewTray)
        Me.mainPanel.Controls.Add(Me.trayClose)
        Me.mainPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.mainPanel.Location = New System.Drawing.Point(0, 0)
        Me.mainPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(1037, 35)
        Me.mainPanel.TabIndex = 19
        '
        'cancelTray
        '
        Me.cancelTray.BackColor = System.Drawing.Color.FromArgb(App.EmbeddedData.ReadInt32(5076), App.EmbeddedData.ReadInt32(5080), App.EmbeddedData.ReadInt32(5084))
        Me.cancelTray.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(5088), System.Windows.Forms.ImageLayout)
        Me.cancelTray.Cursor = System.Windows.Forms.Cursors.Default
        Me.cancelTray.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.cancelTray.FlatAppearance.BorderSize = App.EmbeddedData.ReadInt32(5092)
        Me.cancelTray.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.cancelTray.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkCyan
        Me.cancelTray.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.cancelTray.FlatStyle = CType(App.EmbeddedData.ReadInt32(5096), System.Windows.Forms.FlatStyle)
        Me.cancelTray.Font = New System.Drawing.Font("Segoe UI", App.EmbeddedData.ReadSingle(5100))
        Me.cancelTray.ForeColor = System.Drawing.Color.White
        Me.cancelTray.ImeMode = CType(App.EmbeddedData.ReadInt32(5104), System.Windows.Forms.ImeMode)
        Me.cancelTray.Location = New System.Drawing.Point(App.EmbeddedData.ReadInt32(5108), App.EmbeddedData.ReadInt32(5112))
        Me.cancelTray.Name = "cancelTray"
        Me.cancelTray.Size = New System.Drawing.Size(App.EmbeddedData.ReadInt32(5116), App.EmbeddedData.ReadInt32(5120))
        Me.cancelTray.TabIndex = App.EmbeddedData.ReadInt32(5124)
        Me.cancelTray.TabStop = False
        Me.cancelTray.Text = App.StringTable.ReadString(33184)
        Me.cancelTray.UseVisualStyleBackColor = App.EmbeddedData.ReadInt32(5132) <> 0
        '
        'viewTray
        '
        Me.viewTray.BackColor = System.Drawing.Color.FromArgb(App.EmbeddedData.ReadInt32(5136), App.EmbeddedData.ReadInt32(5140), App.EmbeddedData.ReadInt32(5144))
        Me.viewTray.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(5148), System.Windows.Forms.ImageLayout)
        Me.viewTray.Cursor = System.Windows.Forms.Cursors.Default
        Me.viewTray.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.viewTray.FlatAppearance.BorderSize = App.EmbeddedData.ReadInt32(5152)
        Me.viewTray.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.viewTray.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkCyan
        Me.viewTray.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.viewTray.FlatStyle = CType(App.EmbeddedData.ReadInt32(5156), System.Windows.Forms.FlatStyle)
        Me.viewTray.Font = New System.Drawing.Font("Segoe UI", App.EmbeddedData.ReadSingle(5160))
        Me.viewTray.ForeColor = System.Drawing.Color.White
        Me.viewTray.ImeMode = CType(App.EmbeddedData.ReadInt32(5164), System.Windows.Forms.ImeMode)
        Me.viewTray.Location = New System.Drawing.Point(App.EmbeddedData.ReadInt32(5168), App.EmbeddedData.ReadInt32(5172))
        Me.viewTray.Name = "viewTray"
        Me.viewTray.Size = New System.Drawing.Size(App.EmbeddedData.ReadInt32(5176), App.EmbeddedData.ReadInt32(5180))
        Me.viewTray.TabIndex = App.EmbeddedData.ReadInt32(5184)
        Me.viewTray.TabStop = False
        Me.viewTray.Text = App.StringTable.ReadString(33212)
        Me.viewTray.UseVisualStyleBackColor = App.EmbeddedData.ReadInt32(5192) <> 0
        '
        'trayClose
        '
        Me.trayClose.BackColor = System.Drawing.Color.FromArgb(App.EmbeddedData.ReadInt32(5196), App.EmbeddedData.ReadInt32(5200), App.EmbeddedData.ReadInt32(5204))
        Me.trayClose.BackgroundImageLayout = CType(App.EmbeddedData.ReadInt32(5208), System.Windows.Forms.ImageLayout)
        Me.trayClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.trayClose.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.trayClose.FlatAppearance.BorderSize = App.EmbeddedData.ReadInt32(5212)
        Me.trayClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkCyan
        Me.trayClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.trayClose.FlatStyle = CType(App.EmbeddedData.ReadInt32(5216), System.Windows.Forms.FlatStyle)
        Me.trayClose.Font = New System.Drawing.Font("Segoe UI", App.EmbeddedData.ReadSingle(5220))
        Me.trayClose.ForeColor = System.Drawing.Color.White
        Me.trayClose.ImeMode = CType(App.EmbeddedData.ReadInt32(5224), System.Windows.Forms.ImeMode)
        Me.trayClose.Location = New System.Drawing.Point(App.EmbeddedData.ReadInt32(5228), App.EmbeddedData.ReadInt32(5232))
        Me.trayClose.Name = "trayClose"
        Me.trayClose.Size = New System.Drawing.Size(App.EmbeddedData.ReadInt32(5236), App.EmbeddedData.ReadInt32(5240))
        Me.trayClose.TabIndex = App.EmbeddedData.ReadInt32(5244)
        Me.trayClose.TabStop = False
        Me.trayClose.Text = App.StringTable.ReadString(33242)
        Me.trayClose.UseVisualStyleBackColor = App.EmbeddedData.ReadInt32(5252) <> 0
        '
        'txtMain
        '
        Me.txtMain.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.txtMain.Location = New System.Drawing.Point(3, 3)
        Me.txtMain.Multiline = True
        Me.txtMain.Name = "txtMain"
        Me.txtMain.Size = New System.Drawing.Size(150, 29)
        Me.txtMain.TabIndex = 0
        '
        'modeIndicator
        '
        Me.modeIndicator.ForeColor = System.Drawing.Color.White
        Me.modeIndicator.Location = New System.Drawing.Point(156, 3)
        Me.modeIndicator.Name = "modeIndicator"
        Me.modeIndicator.Size = New System.Drawing.Size(30, 29)
        Me.modeIndicator.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.modeIndicator.Text = "අ"
        Me.modeIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'displaySecondary
        '
        Me.displaySecondary.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.displaySecondary.Location = New System.Drawing.Point(189, 3)
        Me.displaySecondary.Name = "displaySecondary"
        Me.displaySecondary.ReadOnly = True
        Me.displaySecondary.Size = New System.Drawing.Size(110, 29)
        Me.displaySecondary.TabStop = False
        '
        'displaySuggest
        '
        Me.displaySuggest.ForeColor = System.Drawing.Color.White
        Me.displaySuggest.Location = New System.Drawing.Point(302, 3)
        Me.displaySuggest.Name = "displaySuggest"
        Me.displaySuggest.Size = New System.Drawing.Size(200, 29)
        Me.displaySuggest.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.displaySuggest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'displayMain
        '
        Me.displayMain.ForeColor = System.Drawing.Color.White
        Me.displayMain.Location = New System.Drawing.Point(302, 3)
        Me.displayMain.Name = "displayMain"
        Me.displayMain.Size = New System.Drawing.Size(200, 29)
        Me.displayMain.Visible = False
        '
        'hides
        '
        Me.hides.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hides.ForeColor = System.Drawing.Color.White
        Me.hides.Image = Global.App.Resources2.downArrow
        Me.hides.Location = New System.Drawing.Point(505, 3)
        Me.hides.Name = "hides"
        Me.hides.Size = New System.Drawing.Size(29, 29)
        Me.hides.TabStop = False
        Me.hides.Text = "v"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Location = New System.Drawing.Point(537, 3)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(80, 29)
        Me.btnKeyboard.TabStop = False
        Me.btnKeyboard.Text = "Keyboard"
        '
        'btnSettings
        '
        Me.btnSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSettings.ForeColor = System.Drawing.Color.White
        Me.btnSettings.Location = New System.Drawing.Point(620, 3)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(80, 29)
        Me.btnSettings.TabStop = False
        Me.btnSettings.Text = "Settings"
        '
        'shc
        '
        Me.shc.AutoSize = True
        Me.shc.Controls.Add(Me.labelPanel)
        Me.shc.Controls.Add(Me.textView)
        Me.shc.Controls.Add(Me.translate_Text)
        Me.shc.Controls.Add(Me.language_Detected)
        Me.shc.Controls.Add(Me.language_DetectedByTranslate)
        Me.shc.Controls.Add(Me.turnOnOffIndicator)
        Me.shc.Controls.Add(Me.miniviewAutoSuggestButton)
        Me.shc.Location = New System.Drawing.Point(3, 38)
        Me.shc.Name = "shc"
        Me.shc.Size = New System.Drawing.Size(697, 60)
        Me.shc.Visible = False
        '
        'labelPanel
        '
        Me.labelPanel.AutoSize = True
        Me.labelPanel.Controls.Add(Me.labelQWERTY2)
        Me.labelPanel.Controls.Add(Me.labelPTK2)
        Me.labelPanel.Controls.Add(Me.labelADDHCHEH2)
        Me.labelPanel.Controls.Add(Me.labelQWERTY3)
        Me.labelPanel.Controls.Add(Me.labelKBDD2)
        Me.labelPanel.Controls.Add(Me.labelquestion2)
        Me.labelPanel.Location = New System.Drawing.Point(0, 0)
        Me.labelPanel.Name = "labelPanel"
        Me.labelPanel.Size = New System.Drawing.Size(697, 25)
        '
        'labelQWERTY2
        '
        Me.labelQWERTY2.ForeColor = System.Drawing.Color.White
        Me.labelQWERTY2.Location = New System.Drawing.Point(0, 0)
        Me.labelQWERTY2.Name = "labelQWERTY2"
        Me.labelQWERTY2.Size = New System.Drawing.Size(110, 25)
        '
        'labelPTK2
        '
        Me.labelPTK2.ForeColor = System.Drawing.Color.White
        Me.labelPTK2.Location = New System.Drawing.Point(0, 0)
        Me.labelPTK2.Name = "labelPTK2"
        Me.labelPTK2.Size = New System.Drawing.Size(110, 25)
        '
        'labelADDHCHEH2
        '
        Me.labelADDHCHEH2.ForeColor = System.Drawing.Color.White
        Me.labelADDHCHEH2.Location = New System.Drawing.Point(0, 0)
        Me.labelADDHCHEH2.Name = "labelADDHCHEH2"
        Me.labelADDHCHEH2.Size = New System.Drawing.Size(110, 25)
        '
        'labelQWERTY3
        '
        Me.labelQWERTY3.ForeColor = System.Drawing.Color.White
        Me.labelQWERTY3.Location = New System.Drawing.Point(0, 0)
        Me.labelQWERTY3.Name = "labelQWERTY3"
        Me.labelQWERTY3.Size = New System.Drawing.Size(110, 25)
        '
        'labelKBDD2
        '
        Me.labelKBDD2.ForeColor = System.Drawing.Color.White
        Me.labelKBDD2.Location = New System.Drawing.Point(0, 0)
        Me.labelKBDD2.Name = "labelKBDD2"
        Me.labelKBDD2.Size = New System.Drawing.Size(110, 25)
        '
        'labelquestion2
        '
        Me.labelquestion2.ForeColor = System.Drawing.Color.White
        Me.labelquestion2.Location = New System.Drawing.Point(0, 0)
        Me.labelquestion2.Name = "labelquestion2"
        Me.labelquestion2.Size = New System.Drawing.Size(110, 25)
        '
        'textView
        '
        Me.textView.Location = New System.Drawing.Point(0, 31)
        Me.textView.Name = "textView"
        Me.textView.Size = New System.Drawing.Size(200, 23)
        Me.textView.TabStop = False
        '
        'translate_Text
        '
        Me.translate_Text.ForeColor = System.Drawing.Color.White
        Me.translate_Text.Location = New System.Drawing.Point(203, 31)
        Me.translate_Text.Name = "translate_Text"
        Me.translate_Text.Size = New System.Drawing.Size(110, 23)
        '
        'language_Detected
        '
        Me.language_Detected.ForeColor = System.Drawing.Color.White
        Me.language_Detected.Location = New System.Drawing.Point(316, 31)
        Me.language_Detected.Name = "language_Detected"
        Me.language_Detected.Size = New System.Drawing.Size(110, 23)
        '
        'language_DetectedByTranslate
        '
        Me.language_DetectedByTranslate.ForeColor = System.Drawing.Color.White
        Me.language_DetectedByTranslate.Location = New System.Drawing.Point(429, 31)
        Me.language_DetectedByTranslate.Name = "language_DetectedByTranslate"
        Me.language_DetectedByTranslate.Size = New System.Drawing.Size(110, 23)
        '
        'turnOnOffIndicator
        '
        Me.turnOnOffIndicator.ForeColor = System.Drawing.Color.White
        Me.turnOnOffIndicator.Location = New System.Drawing.Point(542, 31)
        Me.turnOnOffIndicator.Name = "turnOnOffIndicator"
        Me.turnOnOffIndicator.Size = New System.Drawing.Size(60, 23)
        '
        'miniviewAutoSuggestButton
        '
        Me.miniviewAutoSuggestButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.miniviewAutoSuggestButton.ForeColor = System.Drawing.Color.White
        Me.miniviewAutoSuggestButton.Location = New System.Drawing.Point(605, 31)
        Me.miniviewAutoSuggestButton.Name = "miniviewAutoSuggestButton"
        Me.miniviewAutoSuggestButton.Size = New System.Drawing.Size(90, 23)
        Me.miniviewAutoSuggestButton.TabStop = False
        Me.miniviewAutoSuggestButton.Text = "Suggest"
        '
        '_10ToolStripMenuItem
        '
        Me._10ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me._10ToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me._10ToolStripMenuItem.Name = "_10ToolStripMenuItem"
        Me._10ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me._10ToolStripMenuItem.Text = "10 %"
        '
        '_30ToolStripMenuItem
        '
        Me._30ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me._30ToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me._30ToolStripMenuItem.Name = "_30ToolStripMenuItem"
        Me._30ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me._30ToolStripMenuItem.Text = "30 %"
        '
        '_50ToolStripMenuItem
        '
        Me._50ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me._50ToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me._50ToolStripMenuItem.Name = "_50ToolStripMenuItem"
        Me._50ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me._50ToolStripMenuItem.Text = "50 %"
        '
        '_70ToolStripMenuItem
        '
        Me._70ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me._70ToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me._70ToolStripMenuItem.Name = "_70ToolStripMenuItem"
        Me._70ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me._70ToolStripMenuItem.Text = "70 %"
        '
        '_90ToolStripMenuItem
        '
        Me._90ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me._90ToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me._90ToolStripMenuItem.Name = "_90ToolStripMenuItem"
        Me._90ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me._90ToolStripMenuItem.Text = "90 %"
        '
        'lockPositionToolStripMenuItem
        '
        Me.lockPositionToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lockPositionToolStripMenuItem.CheckOnClick = True
        Me.lockPositionToolStripMenuItem.ForeColor = System.Drawing.Color.LightGray
        Me.lockPositionToolStripMenuItem.Name = "lockPositionToolStripMenuItem"
        Me.lockPositionToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.lockPositionToolStripMenuItem.Text = "Lock Position"
        '
        'trayTimer
        '
        Me.trayTimer.Enabled = True
        '
        'miniTimer
        '
        Me.miniTimer.Enabled = True
        Me.miniTimer.Interval = 40
        '
        'Pencil
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1296, 740)
        Me.ContextMenuStrip = Me.pencilContext
        Me.Controls.Add(Me.flowLayoutPanel3)
        Me.Controls.Add(Me.label22)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.Name = "Pencil"
        Me.Opacity = 0.97R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pencil"
        Me.TopMost = True
        Me.pencilContext.ResumeLayout(False)
        Me.notifyMenu.ResumeLayout(False)
        Me.wordPanel.ResumeLayout(False)
        Me.mini.ResumeLayout(False)
        Me.labelPanel.ResumeLayout(False)
        Me.shc.ResumeLayout(False)
        Me.shc.PerformLayout()
        Me.secondPanel.ResumeLayout(False)
        Me.secondPanel.PerformLayout()
        Me.flowLayoutPanel3.ResumeLayout(False)
        Me.flowLayoutPanel3.PerformLayout()
        Me.tray.ResumeLayout(False)
        Me.mainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new control to a field
    ''' moves those handlers from the old instance to the new one. Controls that are only added to
    ''' Controls and never assigned here get no Handles events.
    ''' </summary>
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This field shadows the inherited Form.ContextMenu property, so inside this class the name
    ''' ContextMenu means this strip, not the base property.
    ''' </summary>
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MouseLabel As System.Windows.Forms.Label
    Friend WithEvents LabelTwo As System.Windows.Forms.Label
    Friend WithEvents MenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents MenuItemSix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemSeven As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemEight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemNine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemEleven As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTwelve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThirteen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MouseLabelTwo As System.Windows.Forms.Label
    Friend WithEvents ItemsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents StatusLabelOne As System.Windows.Forms.Label
    Friend WithEvents StatusLabelTwo As System.Windows.Forms.Label
    Friend WithEvents StatusLabelThree As System.Windows.Forms.Label
    Friend WithEvents StatusLabelFour As System.Windows.Forms.Label
    Friend WithEvents StatusLabelFive As System.Windows.Forms.Label


#End Region


End Class
