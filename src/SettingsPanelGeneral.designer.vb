<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsPanelGeneral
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsPanelGeneral))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.MinimisingBox = New System.Windows.Forms.GroupBox()
        Me.MinimiseBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LanguageBox = New System.Windows.Forms.GroupBox()
        Me.CloseLauncher = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.HideLauncher = New System.Windows.Forms.RadioButton()
        Me.LanguageLabel = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.ReinstallButton = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.DataBox = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MinimisingBox.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LanguageBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.DataBox.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 59)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(417, 205)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MinimisingBox)
        Me.TabPage1.Controls.Add(Me.LanguageBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(409, 179)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Launcher"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'MinimisingBox
        '
        Me.MinimisingBox.Controls.Add(Me.MinimiseBox)
        Me.MinimisingBox.Controls.Add(Me.PictureBox37)
        Me.MinimisingBox.Controls.Add(Me.Label36)
        Me.MinimisingBox.Location = New System.Drawing.Point(6, 86)
        Me.MinimisingBox.Name = "MinimisingBox"
        Me.MinimisingBox.Size = New System.Drawing.Size(397, 76)
        Me.MinimisingBox.TabIndex = 16
        Me.MinimisingBox.TabStop = False
        Me.MinimisingBox.Text = "Minimising"
        '
        'MinimiseBox
        '
        Me.MinimiseBox.AutoSize = True
        Me.MinimiseBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MinimiseBox.Location = New System.Drawing.Point(47, 51)
        Me.MinimiseBox.Name = "MinimiseBox"
        Me.MinimiseBox.Size = New System.Drawing.Size(151, 18)
        Me.MinimiseBox.TabIndex = 16
        Me.MinimiseBox.Text = "Minimise to system tray"
        Me.MinimiseBox.UseVisualStyleBackColor = True
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.MinimiseIcon
        Me.PictureBox37.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox37.TabIndex = 15
        Me.PictureBox37.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(44, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(340, 26)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Set if you want the launcher to minimise to the taskbar or system" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tray."
        '
        'LanguageBox
        '
        Me.LanguageBox.Controls.Add(Me.CloseLauncher)
        Me.LanguageBox.Controls.Add(Me.PictureBox1)
        Me.LanguageBox.Controls.Add(Me.HideLauncher)
        Me.LanguageBox.Controls.Add(Me.LanguageLabel)
        Me.LanguageBox.Location = New System.Drawing.Point(6, 6)
        Me.LanguageBox.Name = "LanguageBox"
        Me.LanguageBox.Size = New System.Drawing.Size(397, 74)
        Me.LanguageBox.TabIndex = 14
        Me.LanguageBox.TabStop = False
        Me.LanguageBox.Text = "Launcher Behaviour"
        '
        'CloseLauncher
        '
        Me.CloseLauncher.AutoSize = True
        Me.CloseLauncher.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CloseLauncher.Location = New System.Drawing.Point(156, 50)
        Me.CloseLauncher.Name = "CloseLauncher"
        Me.CloseLauncher.Size = New System.Drawing.Size(107, 18)
        Me.CloseLauncher.TabIndex = 3
        Me.CloseLauncher.TabStop = True
        Me.CloseLauncher.Text = "Close launcher"
        Me.CloseLauncher.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Browser
        Me.PictureBox1.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'HideLauncher
        '
        Me.HideLauncher.AutoSize = True
        Me.HideLauncher.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.HideLauncher.Location = New System.Drawing.Point(47, 50)
        Me.HideLauncher.Name = "HideLauncher"
        Me.HideLauncher.Size = New System.Drawing.Size(103, 18)
        Me.HideLauncher.TabIndex = 2
        Me.HideLauncher.TabStop = True
        Me.HideLauncher.Text = "Hide launcher"
        Me.HideLauncher.UseVisualStyleBackColor = True
        '
        'LanguageLabel
        '
        Me.LanguageLabel.AutoSize = True
        Me.LanguageLabel.Location = New System.Drawing.Point(44, 21)
        Me.LanguageLabel.Name = "LanguageLabel"
        Me.LanguageLabel.Size = New System.Drawing.Size(332, 26)
        Me.LanguageLabel.TabIndex = 2
        Me.LanguageLabel.Text = "Set if you want the launcher to hide or close when the game or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "net" &
    "play is loaded."
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox41)
        Me.TabPage6.Controls.Add(Me.DataBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(409, 179)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Data Manager"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.ReinstallButton)
        Me.GroupBox41.Controls.Add(Me.Label43)
        Me.GroupBox41.Controls.Add(Me.ResetButton)
        Me.GroupBox41.Location = New System.Drawing.Point(6, 84)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(397, 67)
        Me.GroupBox41.TabIndex = 38
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Global Data Management"
        '
        'ReinstallButton
        '
        Me.ReinstallButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReinstallButton.FlatAppearance.BorderSize = 0
        Me.ReinstallButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ReinstallButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReinstallButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReinstallButton.Location = New System.Drawing.Point(190, 37)
        Me.ReinstallButton.Name = "ReinstallButton"
        Me.ReinstallButton.Size = New System.Drawing.Size(123, 24)
        Me.ReinstallButton.TabIndex = 42
        Me.ReinstallButton.Text = "Force Game Reinstall"
        Me.ToolTip1.SetToolTip(Me.ReinstallButton, "Force the launcher to reinstall the game.")
        Me.ReinstallButton.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(346, 13)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "Reset global settings if the PKMNCC Launcher is not running well."
        '
        'ResetButton
        '
        Me.ResetButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResetButton.FlatAppearance.BorderSize = 0
        Me.ResetButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ResetButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ResetButton.Location = New System.Drawing.Point(84, 37)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(100, 24)
        Me.ResetButton.TabIndex = 41
        Me.ResetButton.Text = "Reset All Settings"
        Me.ToolTip1.SetToolTip(Me.ResetButton, "Resets global settings back to defaults.")
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'DataBox
        '
        Me.DataBox.Controls.Add(Me.PictureBox3)
        Me.DataBox.Controls.Add(Me.TextBox1)
        Me.DataBox.Controls.Add(Me.EditButton)
        Me.DataBox.Controls.Add(Me.Label42)
        Me.DataBox.Controls.Add(Me.ImportButton)
        Me.DataBox.Controls.Add(Me.ExportButton)
        Me.DataBox.Location = New System.Drawing.Point(6, 6)
        Me.DataBox.Name = "DataBox"
        Me.DataBox.Size = New System.Drawing.Size(397, 72)
        Me.DataBox.TabIndex = 0
        Me.DataBox.TabStop = False
        Me.DataBox.Text = "PKMNCC Data Management"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.hdd
        Me.PictureBox3.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 42
        Me.PictureBox3.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(386, 15)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(11, 43)
        Me.TextBox1.TabIndex = 41
        Me.TextBox1.Visible = False
        '
        'EditButton
        '
        Me.EditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditButton.FlatAppearance.BorderSize = 0
        Me.EditButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EditButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EditButton.Location = New System.Drawing.Point(259, 37)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(100, 24)
        Me.EditButton.TabIndex = 40
        Me.EditButton.Text = "Edit game.ini"
        Me.ToolTip1.SetToolTip(Me.EditButton, "Manually edit the game.ini file (not recommended).")
        Me.EditButton.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(44, 21)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(311, 13)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "Use the buttons below to manage PKMNCC's data settings."
        '
        'ImportButton
        '
        Me.ImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImportButton.FlatAppearance.BorderSize = 0
        Me.ImportButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ImportButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ImportButton.Location = New System.Drawing.Point(47, 37)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(100, 24)
        Me.ImportButton.TabIndex = 36
        Me.ImportButton.Text = "Import game.ini"
        Me.ToolTip1.SetToolTip(Me.ImportButton, "Import game settings from an INI file.")
        Me.ImportButton.UseVisualStyleBackColor = True
        '
        'ExportButton
        '
        Me.ExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExportButton.FlatAppearance.BorderSize = 0
        Me.ExportButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExportButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExportButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExportButton.Location = New System.Drawing.Point(153, 37)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(100, 24)
        Me.ExportButton.TabIndex = 38
        Me.ExportButton.Text = "Export game.ini"
        Me.ToolTip1.SetToolTip(Me.ExportButton, "Export all game settings to an INI file.")
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(409, 179)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Sound Test"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(305, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "In the future, you'll be able to test sounds from the game."
        '
        'BackButton
        '
        Me.BackButton.FlatAppearance.BorderSize = 0
        Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackButton.Image = My.Resources.Resources.Back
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
        Me.Panel1.TabIndex = 31
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(59, 11)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(252, 30)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = "Change general settings..."
        '
        'SettingsPanelGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(441, 276)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsPanelGeneral"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings Panel > General"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.MinimisingBox.ResumeLayout(False)
        Me.MinimisingBox.PerformLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LanguageBox.ResumeLayout(False)
        Me.LanguageBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.DataBox.ResumeLayout(False)
        Me.DataBox.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents BackButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents LanguageBox As GroupBox
    Friend WithEvents LanguageLabel As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents HideLauncher As RadioButton
    Friend WithEvents CloseLauncher As RadioButton
    Friend WithEvents MinimisingBox As GroupBox
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents Label36 As Label
    Friend WithEvents MinimiseBox As CheckBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents DataBox As GroupBox
    Friend WithEvents ImportButton As Button
    Friend WithEvents ExportButton As Button
    Friend WithEvents ResetButton As Button
    Friend WithEvents GroupBox41 As GroupBox
    Friend WithEvents Label42 As Label
    Friend WithEvents EditButton As Button
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ReinstallButton As Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label1 As Label
End Class
