<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsPanelUpdates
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GameUpdatesBox = New System.Windows.Forms.GroupBox()
        Me.EnableUpdates = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GameUpdatesLabel = New System.Windows.Forms.Label()
        Me.LauncherUpdateBox = New System.Windows.Forms.GroupBox()
        Me.UpdateLauncherButton = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LauncherUpdateLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GameUpdatesBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LauncherUpdateBox.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(417, 205)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GameUpdatesBox)
        Me.TabPage1.Controls.Add(Me.LauncherUpdateBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(409, 179)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Updates"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GameUpdatesBox
        '
        Me.GameUpdatesBox.Controls.Add(Me.EnableUpdates)
        Me.GameUpdatesBox.Controls.Add(Me.PictureBox1)
        Me.GameUpdatesBox.Controls.Add(Me.GameUpdatesLabel)
        Me.GameUpdatesBox.Location = New System.Drawing.Point(6, 6)
        Me.GameUpdatesBox.Name = "GameUpdatesBox"
        Me.GameUpdatesBox.Size = New System.Drawing.Size(397, 76)
        Me.GameUpdatesBox.TabIndex = 0
        Me.GameUpdatesBox.TabStop = False
        Me.GameUpdatesBox.Text = "Game Updates"
        '
        'EnableUpdates
        '
        Me.EnableUpdates.AutoSize = True
        Me.EnableUpdates.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EnableUpdates.Location = New System.Drawing.Point(47, 51)
        Me.EnableUpdates.Name = "EnableUpdates"
        Me.EnableUpdates.Size = New System.Drawing.Size(150, 18)
        Me.EnableUpdates.TabIndex = 0
        Me.EnableUpdates.Text = "Check for game updates"
        Me.EnableUpdates.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PKMNCC.My.Resources.Resources.Browser
        Me.PictureBox1.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'GameUpdatesLabel
        '
        Me.GameUpdatesLabel.AutoSize = True
        Me.GameUpdatesLabel.Location = New System.Drawing.Point(44, 21)
        Me.GameUpdatesLabel.Name = "GameUpdatesLabel"
        Me.GameUpdatesLabel.Size = New System.Drawing.Size(330, 26)
        Me.GameUpdatesLabel.TabIndex = 2
        Me.GameUpdatesLabel.Text = "Set if the launcher checks for a new game version before the game" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or netplay is loaded."
        '
        'LauncherUpdateBox
        '
        Me.LauncherUpdateBox.Controls.Add(Me.UpdateLauncherButton)
        Me.LauncherUpdateBox.Controls.Add(Me.PictureBox2)
        Me.LauncherUpdateBox.Controls.Add(Me.LauncherUpdateLabel)
        Me.LauncherUpdateBox.Location = New System.Drawing.Point(6, 88)
        Me.LauncherUpdateBox.Name = "LauncherUpdateBox"
        Me.LauncherUpdateBox.Size = New System.Drawing.Size(397, 76)
        Me.LauncherUpdateBox.TabIndex = 1
        Me.LauncherUpdateBox.TabStop = False
        Me.LauncherUpdateBox.Text = "Launcher Update"
        '
        'UpdateLauncherButton
        '
        Me.UpdateLauncherButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.UpdateLauncherButton.Location = New System.Drawing.Point(47, 44)
        Me.UpdateLauncherButton.Name = "UpdateLauncherButton"
        Me.UpdateLauncherButton.Size = New System.Drawing.Size(123, 24)
        Me.UpdateLauncherButton.TabIndex = 1
        Me.UpdateLauncherButton.Text = "Update Launcher"
        Me.ToolTip1.SetToolTip(Me.UpdateLauncherButton, "Download and install the newest launcher.")
        Me.UpdateLauncherButton.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.PKMNCC.My.Resources.Resources.hdd
        Me.PictureBox2.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'LauncherUpdateLabel
        '
        Me.LauncherUpdateLabel.AutoSize = True
        Me.LauncherUpdateLabel.Location = New System.Drawing.Point(44, 21)
        Me.LauncherUpdateLabel.Name = "LauncherUpdateLabel"
        Me.LauncherUpdateLabel.Size = New System.Drawing.Size(300, 13)
        Me.LauncherUpdateLabel.TabIndex = 2
        Me.LauncherUpdateLabel.Text = "Download the newest launcher and run its installer."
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
        Me.Panel1.TabIndex = 31
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(59, 11)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(250, 30)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = "Change update settings..."
        '
        'SettingsPanelUpdates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(441, 276)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsPanelUpdates"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings Panel > Updates"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GameUpdatesBox.ResumeLayout(False)
        Me.GameUpdatesBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LauncherUpdateBox.ResumeLayout(False)
        Me.LauncherUpdateBox.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents BackButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents GameUpdatesBox As GroupBox
    Friend WithEvents GameUpdatesLabel As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents EnableUpdates As CheckBox
    Friend WithEvents LauncherUpdateBox As GroupBox
    Friend WithEvents LauncherUpdateLabel As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents UpdateLauncherButton As Button
End Class
