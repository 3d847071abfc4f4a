<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SettingsPanelGame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsPanelGame))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SettingsTab = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RandomCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RoundSliderLabel = New System.Windows.Forms.Label()
        Me.RoundSlider = New System.Windows.Forms.TrackBar()
        Me.RTSliderLabel = New System.Windows.Forms.Label()
        Me.RoundTimerSlider = New System.Windows.Forms.TrackBar()
        Me.StageLabel = New System.Windows.Forms.Label()
        Me.RoundTimerLabel = New System.Windows.Forms.Label()
        Me.StageDropDown = New System.Windows.Forms.ComboBox()
        Me.RoundsLabel = New System.Windows.Forms.Label()
        Me.WindowTab = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FullscreenCheckBox = New System.Windows.Forms.CheckBox()
        Me.WindowSizeBox = New System.Windows.Forms.GroupBox()
        Me.VertPixelNUD = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HorizPixelNUD = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WindowSizeLabel = New System.Windows.Forms.Label()
        Me.VolumeTab = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.MuteCheckBox = New System.Windows.Forms.CheckBox()
        Me.MVLabel = New System.Windows.Forms.Label()
        Me.VolumeTrackBar = New System.Windows.Forms.TrackBar()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.MVSLabel = New System.Windows.Forms.Label()
        Me.ControllerTab = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TutorialLink = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ControllerLabel = New System.Windows.Forms.Label()
        Me.AntiMicroXLink = New System.Windows.Forms.LinkLabel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ControllerCheckBox = New System.Windows.Forms.CheckBox()
        Me.TestingTab = New System.Windows.Forms.TabPage()
        Me.DebugBox = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.DebugLabel = New System.Windows.Forms.Label()
        Me.HitboxDebugCheckBox = New System.Windows.Forms.CheckBox()
        Me.ObjectDebugCheckBox = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundTimerSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WindowTab.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WindowSizeBox.SuspendLayout()
        CType(Me.VertPixelNUD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorizPixelNUD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VolumeTab.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.VolumeTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ControllerTab.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.TestingTab.SuspendLayout()
        Me.DebugBox.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.SettingsTab)
        Me.TabControl1.Controls.Add(Me.WindowTab)
        Me.TabControl1.Controls.Add(Me.VolumeTab)
        Me.TabControl1.Controls.Add(Me.ControllerTab)
        Me.TabControl1.Controls.Add(Me.TestingTab)
        Me.TabControl1.Location = New System.Drawing.Point(12, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(417, 240)
        Me.TabControl1.TabIndex = 1
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.GroupBox4)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 22)
        Me.SettingsTab.Name = "SettingsTab"
        Me.SettingsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SettingsTab.Size = New System.Drawing.Size(409, 214)
        Me.SettingsTab.TabIndex = 0
        Me.SettingsTab.Text = "Settings"
        Me.SettingsTab.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RandomCheckBox)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.RoundSliderLabel)
        Me.GroupBox4.Controls.Add(Me.RoundSlider)
        Me.GroupBox4.Controls.Add(Me.RTSliderLabel)
        Me.GroupBox4.Controls.Add(Me.RoundTimerSlider)
        Me.GroupBox4.Controls.Add(Me.StageLabel)
        Me.GroupBox4.Controls.Add(Me.RoundTimerLabel)
        Me.GroupBox4.Controls.Add(Me.StageDropDown)
        Me.GroupBox4.Controls.Add(Me.RoundsLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(403, 208)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Game Settings"
        '
        'RandomCheckBox
        '
        Me.RandomCheckBox.AutoSize = True
        Me.RandomCheckBox.Location = New System.Drawing.Point(281, 29)
        Me.RandomCheckBox.Name = "RandomCheckBox"
        Me.RandomCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.RandomCheckBox.TabIndex = 2
        Me.RandomCheckBox.Text = "Randomise stage"
        Me.ToolTip1.SetToolTip(Me.RandomCheckBox, "Choose a random stage.")
        Me.RandomCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.PKMNCC.My.Resources.Resources.Art
        Me.PictureBox3.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        '
        'RoundSliderLabel
        '
        Me.RoundSliderLabel.AutoSize = True
        Me.RoundSliderLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundSliderLabel.Location = New System.Drawing.Point(362, 81)
        Me.RoundSliderLabel.Name = "RoundSliderLabel"
        Me.RoundSliderLabel.Size = New System.Drawing.Size(19, 21)
        Me.RoundSliderLabel.TabIndex = 14
        Me.RoundSliderLabel.Text = "0"
        '
        'RoundSlider
        '
        Me.RoundSlider.BackColor = System.Drawing.Color.White
        Me.RoundSlider.Location = New System.Drawing.Point(96, 72)
        Me.RoundSlider.Margin = New System.Windows.Forms.Padding(1)
        Me.RoundSlider.Maximum = 9
        Me.RoundSlider.Name = "RoundSlider"
        Me.RoundSlider.Size = New System.Drawing.Size(262, 45)
        Me.RoundSlider.TabIndex = 3
        Me.RoundSlider.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.RoundSlider, "Set the amount of rounds for versus mode.")
        '
        'RTSliderLabel
        '
        Me.RTSliderLabel.AutoSize = True
        Me.RTSliderLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTSliderLabel.Location = New System.Drawing.Point(362, 127)
        Me.RTSliderLabel.Name = "RTSliderLabel"
        Me.RTSliderLabel.Size = New System.Drawing.Size(19, 21)
        Me.RTSliderLabel.TabIndex = 11
        Me.RTSliderLabel.Text = "0"
        '
        'RoundTimerSlider
        '
        Me.RoundTimerSlider.BackColor = System.Drawing.Color.White
        Me.RoundTimerSlider.Location = New System.Drawing.Point(96, 119)
        Me.RoundTimerSlider.Margin = New System.Windows.Forms.Padding(1)
        Me.RoundTimerSlider.Maximum = 99
        Me.RoundTimerSlider.Name = "RoundTimerSlider"
        Me.RoundTimerSlider.Size = New System.Drawing.Size(262, 45)
        Me.RoundTimerSlider.TabIndex = 4
        Me.RoundTimerSlider.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.RoundTimerSlider, "Set the amount of time a round should be; 0 is infinite.")
        '
        'StageLabel
        '
        Me.StageLabel.AutoSize = True
        Me.StageLabel.Location = New System.Drawing.Point(51, 30)
        Me.StageLabel.Name = "StageLabel"
        Me.StageLabel.Size = New System.Drawing.Size(39, 13)
        Me.StageLabel.TabIndex = 7
        Me.StageLabel.Text = "Stage:"
        '
        'RoundTimerLabel
        '
        Me.RoundTimerLabel.AutoSize = True
        Me.RoundTimerLabel.Location = New System.Drawing.Point(17, 133)
        Me.RoundTimerLabel.Name = "RoundTimerLabel"
        Me.RoundTimerLabel.Size = New System.Drawing.Size(75, 13)
        Me.RoundTimerLabel.TabIndex = 9
        Me.RoundTimerLabel.Text = "Round Timer:"
        '
        'StageDropDown
        '
        Me.StageDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StageDropDown.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.StageDropDown.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StageDropDown.FormattingEnabled = True
        Me.StageDropDown.Items.AddRange(New Object() {"New York Sky", "Ruins", "Levelup Caves", "Bridge City", "Ziggurat", "Dust Town", "Play Room", "The Big Event", "Magma World", "1st Age Edena", "Remote Cabin"})
        Me.StageDropDown.Location = New System.Drawing.Point(96, 21)
        Me.StageDropDown.Name = "StageDropDown"
        Me.StageDropDown.Size = New System.Drawing.Size(179, 29)
        Me.StageDropDown.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.StageDropDown, "Sets the background on which the fight takes place.")
        '
        'RoundsLabel
        '
        Me.RoundsLabel.AutoSize = True
        Me.RoundsLabel.Location = New System.Drawing.Point(17, 87)
        Me.RoundsLabel.Name = "RoundsLabel"
        Me.RoundsLabel.Size = New System.Drawing.Size(75, 13)
        Me.RoundsLabel.TabIndex = 1
        Me.RoundsLabel.Text = "Rounds (VS.):"
        '
        'WindowTab
        '
        Me.WindowTab.Controls.Add(Me.GroupBox5)
        Me.WindowTab.Controls.Add(Me.WindowSizeBox)
        Me.WindowTab.Location = New System.Drawing.Point(4, 22)
        Me.WindowTab.Name = "WindowTab"
        Me.WindowTab.Padding = New System.Windows.Forms.Padding(3)
        Me.WindowTab.Size = New System.Drawing.Size(409, 214)
        Me.WindowTab.TabIndex = 3
        Me.WindowTab.Text = "Window"
        Me.WindowTab.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.FullscreenCheckBox)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 103)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(403, 57)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Full Screen"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.PKMNCC.My.Resources.Resources.Fullscreen
        Me.PictureBox2.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(183, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Run the game in full screen mode."
        '
        'FullscreenCheckBox
        '
        Me.FullscreenCheckBox.AutoSize = True
        Me.FullscreenCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FullscreenCheckBox.Location = New System.Drawing.Point(47, 34)
        Me.FullscreenCheckBox.Name = "FullscreenCheckBox"
        Me.FullscreenCheckBox.Size = New System.Drawing.Size(139, 18)
        Me.FullscreenCheckBox.TabIndex = 2
        Me.FullscreenCheckBox.Text = "Use full screen mode"
        Me.FullscreenCheckBox.UseVisualStyleBackColor = True
        '
        'WindowSizeBox
        '
        Me.WindowSizeBox.Controls.Add(Me.VertPixelNUD)
        Me.WindowSizeBox.Controls.Add(Me.Label8)
        Me.WindowSizeBox.Controls.Add(Me.HorizPixelNUD)
        Me.WindowSizeBox.Controls.Add(Me.PictureBox1)
        Me.WindowSizeBox.Controls.Add(Me.WindowSizeLabel)
        Me.WindowSizeBox.Location = New System.Drawing.Point(3, 3)
        Me.WindowSizeBox.Name = "WindowSizeBox"
        Me.WindowSizeBox.Size = New System.Drawing.Size(403, 94)
        Me.WindowSizeBox.TabIndex = 9
        Me.WindowSizeBox.TabStop = False
        Me.WindowSizeBox.Text = "Window Size"
        '
        'VertPixelNUD
        '
        Me.VertPixelNUD.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VertPixelNUD.Location = New System.Drawing.Point(217, 47)
        Me.VertPixelNUD.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.VertPixelNUD.Minimum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.VertPixelNUD.Name = "VertPixelNUD"
        Me.VertPixelNUD.Size = New System.Drawing.Size(65, 29)
        Me.VertPixelNUD.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.VertPixelNUD, "Set the size of the vertical axis.")
        Me.VertPixelNUD.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(192, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 21)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "X"
        '
        'HorizPixelNUD
        '
        Me.HorizPixelNUD.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizPixelNUD.Location = New System.Drawing.Point(121, 47)
        Me.HorizPixelNUD.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.HorizPixelNUD.Minimum = New Decimal(New Integer() {640, 0, 0, 0})
        Me.HorizPixelNUD.Name = "HorizPixelNUD"
        Me.HorizPixelNUD.Size = New System.Drawing.Size(65, 29)
        Me.HorizPixelNUD.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.HorizPixelNUD, "Set the size of the horizontal axis.")
        Me.HorizPixelNUD.Value = New Decimal(New Integer() {1280, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PKMNCC.My.Resources.Resources.Browser
        Me.PictureBox1.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'WindowSizeLabel
        '
        Me.WindowSizeLabel.AutoSize = True
        Me.WindowSizeLabel.Location = New System.Drawing.Point(44, 18)
        Me.WindowSizeLabel.Name = "WindowSizeLabel"
        Me.WindowSizeLabel.Size = New System.Drawing.Size(254, 13)
        Me.WindowSizeLabel.TabIndex = 10
        Me.WindowSizeLabel.Text = "Set what size you want the game window to be."
        '
        'VolumeTab
        '
        Me.VolumeTab.Controls.Add(Me.GroupBox7)
        Me.VolumeTab.Location = New System.Drawing.Point(4, 22)
        Me.VolumeTab.Name = "VolumeTab"
        Me.VolumeTab.Padding = New System.Windows.Forms.Padding(3)
        Me.VolumeTab.Size = New System.Drawing.Size(409, 214)
        Me.VolumeTab.TabIndex = 4
        Me.VolumeTab.Text = "Volume"
        Me.VolumeTab.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.MuteCheckBox)
        Me.GroupBox7.Controls.Add(Me.MVLabel)
        Me.GroupBox7.Controls.Add(Me.VolumeTrackBar)
        Me.GroupBox7.Controls.Add(Me.PictureBox7)
        Me.GroupBox7.Controls.Add(Me.MVSLabel)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(403, 154)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Master Volume Settings"
        '
        'MuteCheckBox
        '
        Me.MuteCheckBox.AutoSize = True
        Me.MuteCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MuteCheckBox.Location = New System.Drawing.Point(48, 124)
        Me.MuteCheckBox.Name = "MuteCheckBox"
        Me.MuteCheckBox.Size = New System.Drawing.Size(99, 18)
        Me.MuteCheckBox.TabIndex = 4
        Me.MuteCheckBox.Text = "Mute volume"
        Me.MuteCheckBox.UseVisualStyleBackColor = True
        '
        'MVLabel
        '
        Me.MVLabel.AutoSize = True
        Me.MVLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVLabel.Location = New System.Drawing.Point(348, 82)
        Me.MVLabel.Name = "MVLabel"
        Me.MVLabel.Size = New System.Drawing.Size(50, 21)
        Me.MVLabel.TabIndex = 11
        Me.MVLabel.Text = "100%"
        '
        'VolumeTrackBar
        '
        Me.VolumeTrackBar.BackColor = System.Drawing.Color.White
        Me.VolumeTrackBar.Location = New System.Drawing.Point(45, 73)
        Me.VolumeTrackBar.Maximum = 100
        Me.VolumeTrackBar.Name = "VolumeTrackBar"
        Me.VolumeTrackBar.Size = New System.Drawing.Size(297, 45)
        Me.VolumeTrackBar.TabIndex = 3
        Me.VolumeTrackBar.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.PKMNCC.My.Resources.Resources.Volume
        Me.PictureBox7.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 18
        Me.PictureBox7.TabStop = False
        '
        'MVSLabel
        '
        Me.MVSLabel.AutoSize = True
        Me.MVSLabel.Location = New System.Drawing.Point(44, 18)
        Me.MVSLabel.Name = "MVSLabel"
        Me.MVSLabel.Size = New System.Drawing.Size(336, 52)
        Me.MVSLabel.TabIndex = 10
        Me.MVSLabel.Text = resources.GetString("MVSLabel.Text")
        '
        'ControllerTab
        '
        Me.ControllerTab.Controls.Add(Me.GroupBox3)
        Me.ControllerTab.Controls.Add(Me.GroupBox6)
        Me.ControllerTab.Location = New System.Drawing.Point(4, 22)
        Me.ControllerTab.Name = "ControllerTab"
        Me.ControllerTab.Size = New System.Drawing.Size(409, 214)
        Me.ControllerTab.TabIndex = 2
        Me.ControllerTab.Text = "Controller"
        Me.ControllerTab.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.TutorialLink)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ControllerLabel)
        Me.GroupBox3.Controls.Add(Me.AntiMicroXLink)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(403, 102)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Controller Configuration"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.PKMNCC.My.Resources.Resources.Controller
        Me.PictureBox4.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 24
        Me.PictureBox4.TabStop = False
        '
        'TutorialLink
        '
        Me.TutorialLink.AutoSize = True
        Me.TutorialLink.Location = New System.Drawing.Point(361, 81)
        Me.TutorialLink.Name = "TutorialLink"
        Me.TutorialLink.Size = New System.Drawing.Size(30, 13)
        Me.TutorialLink.TabIndex = 1
        Me.TutorialLink.TabStop = True
        Me.TutorialLink.Text = "here"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(209, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Learn how to use AntiMicroX          ."
        '
        'ControllerLabel
        '
        Me.ControllerLabel.AutoSize = True
        Me.ControllerLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControllerLabel.Location = New System.Drawing.Point(44, 18)
        Me.ControllerLabel.Name = "ControllerLabel"
        Me.ControllerLabel.Size = New System.Drawing.Size(349, 26)
        Me.ControllerLabel.TabIndex = 12
        Me.ControllerLabel.Text = "Change your controller bindings using AntiMicroX, then configure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your controls as a key" &
    "board in-game."
        '
        'AntiMicroXLink
        '
        Me.AntiMicroXLink.AutoSize = True
        Me.AntiMicroXLink.Location = New System.Drawing.Point(44, 53)
        Me.AntiMicroXLink.Name = "AntiMicroXLink"
        Me.AntiMicroXLink.Size = New System.Drawing.Size(87, 13)
        Me.AntiMicroXLink.TabIndex = 0
        Me.AntiMicroXLink.TabStop = True
        Me.AntiMicroXLink.Text = "Run AntiMicroX"
        Me.ToolTip1.SetToolTip(Me.AntiMicroXLink, "Start the AntiMicroX process to configure incompatible controllers.")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.ControllerCheckBox)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 111)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(403, 79)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Controller Settings"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(353, 26)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "If your controller is compatible, you can still use the older in-game" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "controller configu" &
    "ration. Do not check this box if using AntiMicroX."
        '
        'ControllerCheckBox
        '
        Me.ControllerCheckBox.AutoSize = True
        Me.ControllerCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ControllerCheckBox.Location = New System.Drawing.Point(9, 51)
        Me.ControllerCheckBox.Name = "ControllerCheckBox"
        Me.ControllerCheckBox.Size = New System.Drawing.Size(149, 18)
        Me.ControllerCheckBox.TabIndex = 2
        Me.ControllerCheckBox.Text = "Use controller in-game"
        Me.ToolTip1.SetToolTip(Me.ControllerCheckBox, "Only use if your controller is DirectInput compatible.")
        Me.ControllerCheckBox.UseVisualStyleBackColor = True
        '
        'TestingTab
        '
        Me.TestingTab.Controls.Add(Me.DebugBox)
        Me.TestingTab.Location = New System.Drawing.Point(4, 22)
        Me.TestingTab.Name = "TestingTab"
        Me.TestingTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TestingTab.Size = New System.Drawing.Size(409, 214)
        Me.TestingTab.TabIndex = 1
        Me.TestingTab.Text = "Testing"
        Me.TestingTab.UseVisualStyleBackColor = True
        '
        'DebugBox
        '
        Me.DebugBox.Controls.Add(Me.PictureBox5)
        Me.DebugBox.Controls.Add(Me.DebugLabel)
        Me.DebugBox.Controls.Add(Me.HitboxDebugCheckBox)
        Me.DebugBox.Controls.Add(Me.ObjectDebugCheckBox)
        Me.DebugBox.Location = New System.Drawing.Point(3, 3)
        Me.DebugBox.Name = "DebugBox"
        Me.DebugBox.Size = New System.Drawing.Size(403, 101)
        Me.DebugBox.TabIndex = 10
        Me.DebugBox.TabStop = False
        Me.DebugBox.Text = "Debug"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.PKMNCC.My.Resources.Resources.Debug
        Me.PictureBox5.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        '
        'DebugLabel
        '
        Me.DebugLabel.AutoSize = True
        Me.DebugLabel.ForeColor = System.Drawing.Color.Black
        Me.DebugLabel.Location = New System.Drawing.Point(44, 18)
        Me.DebugLabel.Name = "DebugLabel"
        Me.DebugLabel.Size = New System.Drawing.Size(348, 26)
        Me.DebugLabel.TabIndex = 6
        Me.DebugLabel.Text = "These options are for bug testers and should not be performed by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "people who do not know what the" &
    "y are doing."
        '
        'HitboxDebugCheckBox
        '
        Me.HitboxDebugCheckBox.AutoSize = True
        Me.HitboxDebugCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.HitboxDebugCheckBox.ForeColor = System.Drawing.Color.Black
        Me.HitboxDebugCheckBox.Location = New System.Drawing.Point(45, 56)
        Me.HitboxDebugCheckBox.Name = "HitboxDebugCheckBox"
        Me.HitboxDebugCheckBox.Size = New System.Drawing.Size(262, 18)
        Me.HitboxDebugCheckBox.TabIndex = 2
        Me.HitboxDebugCheckBox.Text = "Enable hitboxes and debugging information"
        Me.HitboxDebugCheckBox.UseVisualStyleBackColor = True
        '
        'ObjectDebugCheckBox
        '
        Me.ObjectDebugCheckBox.AutoSize = True
        Me.ObjectDebugCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ObjectDebugCheckBox.ForeColor = System.Drawing.Color.Black
        Me.ObjectDebugCheckBox.Location = New System.Drawing.Point(45, 77)
        Me.ObjectDebugCheckBox.Name = "ObjectDebugCheckBox"
        Me.ObjectDebugCheckBox.Size = New System.Drawing.Size(270, 18)
        Me.ObjectDebugCheckBox.TabIndex = 3
        Me.ObjectDebugCheckBox.Text = "Enable FPS, skipped frames and current object"
        Me.ObjectDebugCheckBox.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.FlatAppearance.BorderSize = 0
        Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackButton.Image = Global.PKMNCC.My.Resources.Resources.Back
        Me.BackButton.Location = New System.Drawing.Point(0, 0)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(53, 53)
        Me.BackButton.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.BackButton, "Back to Settings Panel.")
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.BackButton)
        Me.Panel1.Controls.Add(Me.TitleLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(441, 53)
        Me.Panel1.TabIndex = 32
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(59, 11)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(235, 30)
        Me.TitleLabel.TabIndex = 1
        Me.TitleLabel.Text = "Change game settings..."
        '
        'SettingsPanelGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(441, 313)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsPanelGame"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings Panel > Game"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.SettingsTab.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundTimerSlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WindowTab.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WindowSizeBox.ResumeLayout(False)
        Me.WindowSizeBox.PerformLayout()
        CType(Me.VertPixelNUD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorizPixelNUD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VolumeTab.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.VolumeTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControllerTab.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TestingTab.ResumeLayout(False)
        Me.DebugBox.ResumeLayout(False)
        Me.DebugBox.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BackButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents SettingsTab As TabPage
    Friend WithEvents TestingTab As TabPage
    Friend WithEvents StageLabel As Label
    Friend WithEvents RoundsLabel As Label
    Friend WithEvents StageDropDown As ComboBox
    Friend WithEvents RoundTimerLabel As Label
    Friend WithEvents ObjectDebugCheckBox As CheckBox
    Friend WithEvents HitboxDebugCheckBox As CheckBox
    Friend WithEvents DebugLabel As Label
    Friend WithEvents ControllerTab As TabPage
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents WindowTab As TabPage
    Friend WithEvents DebugBox As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents WindowSizeBox As GroupBox
    Friend WithEvents WindowSizeLabel As Label
    Friend WithEvents FullscreenCheckBox As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents RoundTimerSlider As TrackBar
    Friend WithEvents RTSliderLabel As Label
    Friend WithEvents ControllerCheckBox As CheckBox
    Friend WithEvents RoundSliderLabel As Label
    Friend WithEvents RoundSlider As TrackBar
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents HorizPixelNUD As NumericUpDown
    Friend WithEvents VertPixelNUD As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TutorialLink As LinkLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents ControllerLabel As Label
    Friend WithEvents AntiMicroXLink As LinkLabel
    Friend WithEvents VolumeTab As TabPage
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents MuteCheckBox As CheckBox
    Friend WithEvents MVLabel As Label
    Friend WithEvents VolumeTrackBar As TrackBar
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents MVSLabel As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents RandomCheckBox As CheckBox
End Class
