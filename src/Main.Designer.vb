<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PKMNCCLink = New System.Windows.Forms.LinkLabel()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.MenuButton = New System.Windows.Forms.Button()
        Me.AntiMicroButton = New System.Windows.Forms.Button()
        Me.HistoricButton = New System.Windows.Forms.Button()
        Me.WikiButton = New System.Windows.Forms.Button()
        Me.SettingsLink = New System.Windows.Forms.LinkLabel()
        Me.UpdateLogLink = New System.Windows.Forms.LinkLabel()
        Me.AboutLink = New System.Windows.Forms.LinkLabel()
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.DiscordButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.OnlineButton = New System.Windows.Forms.Button()
        Me.MinimiseButton = New System.Windows.Forms.Button()
        Me.SysTrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SysTrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Updater = New System.ComponentModel.BackgroundWorker()
        Me.BuildDownloader = New System.ComponentModel.BackgroundWorker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VolumeHackBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MainMenu = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LauncherImage = New System.Windows.Forms.PictureBox()
        Me.SysTrayMenu.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LauncherImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 253)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(512, 10)
        Me.ProgressBar1.TabIndex = 1
        '
        'Timer1
        '
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(32, 4)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(207, 17)
        Me.TitleLabel.TabIndex = 9
        Me.TitleLabel.Text = "Pokémon: Close Combat Launcher"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer2
        '
        '
        'PKMNCCLink
        '
        Me.PKMNCCLink.ActiveLinkColor = System.Drawing.Color.Cyan
        Me.PKMNCCLink.AutoSize = True
        Me.PKMNCCLink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PKMNCCLink.LinkColor = System.Drawing.Color.White
        Me.PKMNCCLink.Location = New System.Drawing.Point(185, 62)
        Me.PKMNCCLink.Name = "PKMNCCLink"
        Me.PKMNCCLink.Size = New System.Drawing.Size(101, 13)
        Me.PKMNCCLink.TabIndex = 30
        Me.PKMNCCLink.TabStop = True
        Me.PKMNCCLink.Text = "PKMNCC Launcher"
        Me.ToolTip1.SetToolTip(Me.PKMNCCLink, "View additional options.")
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.BackgroundImage = CType(resources.GetObject("CloseButton.BackgroundImage"), System.Drawing.Image)
        Me.CloseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.CloseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Image = My.Resources.Resources.Close
        Me.CloseButton.Location = New System.Drawing.Point(469, 0)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(43, 26)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'MenuButton
        '
        Me.MenuButton.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton.BackgroundImage = CType(resources.GetObject("MenuButton.BackgroundImage"), System.Drawing.Image)
        Me.MenuButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MenuButton.FlatAppearance.BorderSize = 0
        Me.MenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton.ForeColor = System.Drawing.Color.White
        Me.MenuButton.Image = My.Resources.Resources.WinMenu
        Me.MenuButton.Location = New System.Drawing.Point(0, 0)
        Me.MenuButton.Name = "MenuButton"
        Me.MenuButton.Size = New System.Drawing.Size(26, 26)
        Me.MenuButton.TabIndex = 40
        Me.MenuButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MenuButton, "View additional options.")
        Me.MenuButton.UseVisualStyleBackColor = False
        '
        'AntiMicroButton
        '
        Me.AntiMicroButton.BackColor = System.Drawing.Color.Transparent
        Me.AntiMicroButton.BackgroundImage = CType(resources.GetObject("AntiMicroButton.BackgroundImage"), System.Drawing.Image)
        Me.AntiMicroButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AntiMicroButton.FlatAppearance.BorderSize = 0
        Me.AntiMicroButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AntiMicroButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AntiMicroButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AntiMicroButton.ForeColor = System.Drawing.Color.White
        Me.AntiMicroButton.Image = My.Resources.Resources.Controller
        Me.AntiMicroButton.Location = New System.Drawing.Point(463, 271)
        Me.AntiMicroButton.Name = "AntiMicroButton"
        Me.AntiMicroButton.Size = New System.Drawing.Size(42, 42)
        Me.AntiMicroButton.TabIndex = 39
        Me.AntiMicroButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.AntiMicroButton, "Launch AntiMicroX.")
        Me.AntiMicroButton.UseVisualStyleBackColor = False
        '
        'HistoricButton
        '
        Me.HistoricButton.BackColor = System.Drawing.Color.Transparent
        Me.HistoricButton.BackgroundImage = CType(resources.GetObject("HistoricButton.BackgroundImage"), System.Drawing.Image)
        Me.HistoricButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HistoricButton.FlatAppearance.BorderSize = 0
        Me.HistoricButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HistoricButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HistoricButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HistoricButton.ForeColor = System.Drawing.Color.White
        Me.HistoricButton.Image = My.Resources.Resources.Folder
        Me.HistoricButton.Location = New System.Drawing.Point(463, 204)
        Me.HistoricButton.Name = "HistoricButton"
        Me.HistoricButton.Size = New System.Drawing.Size(42, 42)
        Me.HistoricButton.TabIndex = 37
        Me.HistoricButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HistoricButton, "View historic builds of PKMNCC.")
        Me.HistoricButton.UseVisualStyleBackColor = False
        '
        'WikiButton
        '
        Me.WikiButton.BackColor = System.Drawing.Color.Transparent
        Me.WikiButton.BackgroundImage = My.Resources.Resources.box
        Me.WikiButton.FlatAppearance.BorderSize = 0
        Me.WikiButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WikiButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WikiButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WikiButton.Image = My.Resources.Resources.Wiki
        Me.WikiButton.Location = New System.Drawing.Point(421, 204)
        Me.WikiButton.Name = "WikiButton"
        Me.WikiButton.Size = New System.Drawing.Size(42, 42)
        Me.WikiButton.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.WikiButton, "View the wiki to get help on various issues.")
        Me.WikiButton.UseVisualStyleBackColor = False
        '
        'SettingsLink
        '
        Me.SettingsLink.ActiveLinkColor = System.Drawing.Color.Cyan
        Me.SettingsLink.AutoSize = True
        Me.SettingsLink.BackColor = System.Drawing.Color.Transparent
        Me.SettingsLink.LinkColor = System.Drawing.Color.White
        Me.SettingsLink.Location = New System.Drawing.Point(7, 33)
        Me.SettingsLink.Name = "SettingsLink"
        Me.SettingsLink.Size = New System.Drawing.Size(49, 13)
        Me.SettingsLink.TabIndex = 15
        Me.SettingsLink.TabStop = True
        Me.SettingsLink.Text = "Settings"
        Me.ToolTip1.SetToolTip(Me.SettingsLink, "Configure the settings for the launcher and game.")
        '
        'UpdateLogLink
        '
        Me.UpdateLogLink.ActiveLinkColor = System.Drawing.Color.Cyan
        Me.UpdateLogLink.AutoSize = True
        Me.UpdateLogLink.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLogLink.LinkColor = System.Drawing.Color.White
        Me.UpdateLogLink.Location = New System.Drawing.Point(7, 10)
        Me.UpdateLogLink.Name = "UpdateLogLink"
        Me.UpdateLogLink.Size = New System.Drawing.Size(74, 13)
        Me.UpdateLogLink.TabIndex = 14
        Me.UpdateLogLink.TabStop = True
        Me.UpdateLogLink.Text = "What's New?"
        Me.ToolTip1.SetToolTip(Me.UpdateLogLink, "See what's new in this version.")
        '
        'AboutLink
        '
        Me.AboutLink.ActiveLinkColor = System.Drawing.Color.Cyan
        Me.AboutLink.AutoSize = True
        Me.AboutLink.BackColor = System.Drawing.Color.Transparent
        Me.AboutLink.LinkColor = System.Drawing.Color.White
        Me.AboutLink.Location = New System.Drawing.Point(7, 57)
        Me.AboutLink.Name = "AboutLink"
        Me.AboutLink.Size = New System.Drawing.Size(39, 13)
        Me.AboutLink.TabIndex = 13
        Me.AboutLink.TabStop = True
        Me.AboutLink.Text = "About"
        Me.ToolTip1.SetToolTip(Me.AboutLink, "View the legal information and version of this launcher.")
        '
        'PlayButton
        '
        Me.PlayButton.BackColor = System.Drawing.Color.Transparent
        Me.PlayButton.BackgroundImage = CType(resources.GetObject("PlayButton.BackgroundImage"), System.Drawing.Image)
        Me.PlayButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PlayButton.FlatAppearance.BorderSize = 0
        Me.PlayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayButton.ForeColor = System.Drawing.Color.White
        Me.PlayButton.Image = My.Resources.Resources.play
        Me.PlayButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PlayButton.Location = New System.Drawing.Point(12, 271)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(42, 42)
        Me.PlayButton.TabIndex = 15
        Me.PlayButton.TabStop = False
        Me.PlayButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PlayButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.PlayButton, "Play Pokemon: Close Combat.")
        Me.PlayButton.UseVisualStyleBackColor = False
        '
        'DiscordButton
        '
        Me.DiscordButton.BackgroundImage = My.Resources.Resources.box
        Me.DiscordButton.FlatAppearance.BorderSize = 0
        Me.DiscordButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DiscordButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DiscordButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiscordButton.Image = My.Resources.Resources.DiscordIco
        Me.DiscordButton.Location = New System.Drawing.Point(379, 204)
        Me.DiscordButton.Name = "DiscordButton"
        Me.DiscordButton.Size = New System.Drawing.Size(42, 42)
        Me.DiscordButton.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.DiscordButton, "Join the Discord server to chat and provide feedback.")
        Me.DiscordButton.UseVisualStyleBackColor = True
        '
        'SettingsButton
        '
        Me.SettingsButton.BackColor = System.Drawing.Color.Transparent
        Me.SettingsButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsButton.FlatAppearance.BorderSize = 0
        Me.SettingsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SettingsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsButton.ForeColor = System.Drawing.Color.White
        Me.SettingsButton.Image = My.Resources.Resources.Settings
        Me.SettingsButton.Location = New System.Drawing.Point(463, 271)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(42, 42)
        Me.SettingsButton.TabIndex = 17
        Me.SettingsButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SettingsButton, "Configure the settings for the launcher and game.")
        Me.SettingsButton.UseVisualStyleBackColor = False
        Me.SettingsButton.Visible = False
        '
        'OnlineButton
        '
        Me.OnlineButton.BackColor = System.Drawing.Color.Transparent
        Me.OnlineButton.BackgroundImage = CType(resources.GetObject("OnlineButton.BackgroundImage"), System.Drawing.Image)
        Me.OnlineButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.OnlineButton.FlatAppearance.BorderSize = 0
        Me.OnlineButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OnlineButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OnlineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnlineButton.ForeColor = System.Drawing.Color.White
        Me.OnlineButton.Image = My.Resources.Resources.Internet
        Me.OnlineButton.Location = New System.Drawing.Point(54, 271)
        Me.OnlineButton.Name = "OnlineButton"
        Me.OnlineButton.Size = New System.Drawing.Size(42, 42)
        Me.OnlineButton.TabIndex = 16
        Me.OnlineButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OnlineButton, "Netplay (Online Multiplayer via LilithPort).")
        Me.OnlineButton.UseVisualStyleBackColor = False
        '
        'MinimiseButton
        '
        Me.MinimiseButton.BackColor = System.Drawing.Color.Transparent
        Me.MinimiseButton.BackgroundImage = CType(resources.GetObject("MinimiseButton.BackgroundImage"), System.Drawing.Image)
        Me.MinimiseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MinimiseButton.FlatAppearance.BorderSize = 0
        Me.MinimiseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MinimiseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MinimiseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimiseButton.ForeColor = System.Drawing.Color.White
        Me.MinimiseButton.Image = My.Resources.Resources.Minimise
        Me.MinimiseButton.Location = New System.Drawing.Point(443, 0)
        Me.MinimiseButton.Name = "MinimiseButton"
        Me.MinimiseButton.Size = New System.Drawing.Size(26, 26)
        Me.MinimiseButton.TabIndex = 11
        Me.MinimiseButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimiseButton, "Minimise")
        Me.MinimiseButton.UseVisualStyleBackColor = False
        '
        'SysTrayIcon
        '
        Me.SysTrayIcon.ContextMenuStrip = Me.SysTrayMenu
        Me.SysTrayIcon.Icon = CType(resources.GetObject("SysTrayIcon.Icon"), System.Drawing.Icon)
        Me.SysTrayIcon.Text = "Pokémon: Close Combat Launcher"
        Me.SysTrayIcon.Visible = True
        '
        'SysTrayMenu
        '
        Me.SysTrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayToolStripMenuItem, Me.NetplayToolStripMenuItem, Me.ToolStripSeparator1, Me.SettingsPanelToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.SysTrayMenu.Name = "SysTrayMenu"
        Me.SysTrayMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.SysTrayMenu.Size = New System.Drawing.Size(165, 168)
        '
        'PlayToolStripMenuItem
        '
        Me.PlayToolStripMenuItem.Image = My.Resources.Resources.play
        Me.PlayToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PlayToolStripMenuItem.Name = "PlayToolStripMenuItem"
        Me.PlayToolStripMenuItem.Size = New System.Drawing.Size(164, 38)
        Me.PlayToolStripMenuItem.Text = "Play"
        '
        'NetplayToolStripMenuItem
        '
        Me.NetplayToolStripMenuItem.Image = My.Resources.Resources.Internet
        Me.NetplayToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetplayToolStripMenuItem.Name = "NetplayToolStripMenuItem"
        Me.NetplayToolStripMenuItem.Size = New System.Drawing.Size(164, 38)
        Me.NetplayToolStripMenuItem.Text = "Netplay"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'SettingsPanelToolStripMenuItem
        '
        Me.SettingsPanelToolStripMenuItem.Image = My.Resources.Resources.Settings
        Me.SettingsPanelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SettingsPanelToolStripMenuItem.Name = "SettingsPanelToolStripMenuItem"
        Me.SettingsPanelToolStripMenuItem.Size = New System.Drawing.Size(164, 38)
        Me.SettingsPanelToolStripMenuItem.Text = "Settings Panel"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(161, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources._Exit
        Me.ExitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(164, 38)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Updater
        '
        Me.Updater.WorkerReportsProgress = True
        Me.Updater.WorkerSupportsCancellation = True
        '
        'BuildDownloader
        '
        Me.BuildDownloader.WorkerReportsProgress = True
        Me.BuildDownloader.WorkerSupportsCancellation = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 230)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'VolumeHackBox
        '
        Me.VolumeHackBox.FormattingEnabled = True
        Me.VolumeHackBox.Location = New System.Drawing.Point(379, 283)
        Me.VolumeHackBox.Name = "VolumeHackBox"
        Me.VolumeHackBox.Size = New System.Drawing.Size(77, 21)
        Me.VolumeHackBox.TabIndex = 36
        Me.VolumeHackBox.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(165, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(183, 136)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'MainMenu
        '
        Me.MainMenu.BackgroundImage = My.Resources.Resources.gradient
        Me.MainMenu.Controls.Add(Me.SettingsLink)
        Me.MainMenu.Controls.Add(Me.UpdateLogLink)
        Me.MainMenu.Controls.Add(Me.AboutLink)
        Me.MainMenu.Location = New System.Drawing.Point(0, 26)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(88, 82)
        Me.MainMenu.TabIndex = 31
        Me.MainMenu.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.WarningGradient
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(52, 50)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'LauncherImage
        '
        Me.LauncherImage.BackColor = System.Drawing.Color.Transparent
        Me.LauncherImage.Image = My.Resources.Resources.PKMNCCIMAGE1
        Me.LauncherImage.Location = New System.Drawing.Point(0, 0)
        Me.LauncherImage.Name = "LauncherImage"
        Me.LauncherImage.Size = New System.Drawing.Size(512, 256)
        Me.LauncherImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LauncherImage.TabIndex = 0
        Me.LauncherImage.TabStop = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(512, 321)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.MenuButton)
        Me.Controls.Add(Me.AntiMicroButton)
        Me.Controls.Add(Me.HistoricButton)
        Me.Controls.Add(Me.WikiButton)
        Me.Controls.Add(Me.VolumeHackBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.PKMNCCLink)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PlayButton)
        Me.Controls.Add(Me.DiscordButton)
        Me.Controls.Add(Me.SettingsButton)
        Me.Controls.Add(Me.OnlineButton)
        Me.Controls.Add(Me.MinimiseButton)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LauncherImage)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokémon: Close Combat Launcher"
        Me.SysTrayMenu.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LauncherImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Timer1 As Timer
    Friend WithEvents CloseButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents MinimiseButton As Button
    Friend WithEvents AboutLink As LinkLabel
    Friend WithEvents UpdateLogLink As LinkLabel
    Friend WithEvents PlayButton As Button
    Friend WithEvents OnlineButton As Button
    Friend WithEvents SettingsButton As Button
    Friend WithEvents DiscordButton As Button
    Friend WithEvents SysTrayIcon As NotifyIcon
    Friend WithEvents Updater As System.ComponentModel.BackgroundWorker
    Friend WithEvents SysTrayMenu As ContextMenuStrip
    Friend WithEvents PlayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NetplayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SettingsPanelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BuildDownloader As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents PKMNCCLink As LinkLabel
    Friend WithEvents MainMenu As Panel
    Friend WithEvents SettingsLink As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LauncherImage As PictureBox
    Friend WithEvents VolumeHackBox As ComboBox
    Friend WithEvents HistoricButton As Button
    Friend WithEvents WikiButton As Button
    Friend WithEvents AntiMicroButton As Button
    Friend WithEvents MenuButton As Button
End Class
