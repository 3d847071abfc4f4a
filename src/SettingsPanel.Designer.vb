<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsPanel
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.GeneralButton = New System.Windows.Forms.Button()
        Me.GameButton = New System.Windows.Forms.Button()
        Me.UpdatesButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TitleLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(441, 53)
        Me.Panel1.TabIndex = 4
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 11)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(208, 30)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Choose the settings..."
        '
        'GeneralButton
        '
        Me.GeneralButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GeneralButton.ForeColor = System.Drawing.Color.White
        Me.GeneralButton.Image = Global.PKMNCC.My.Resources.Resources.Settings
        Me.GeneralButton.Location = New System.Drawing.Point(12, 65)
        Me.GeneralButton.Name = "GeneralButton"
        Me.GeneralButton.Size = New System.Drawing.Size(131, 70)
        Me.GeneralButton.TabIndex = 0
        Me.GeneralButton.Text = "General"
        Me.GeneralButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.GeneralButton, "Change general settings.")
        Me.GeneralButton.UseVisualStyleBackColor = True
        '
        'GameButton
        '
        Me.GameButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameButton.ForeColor = System.Drawing.Color.White
        Me.GameButton.Image = Global.PKMNCC.My.Resources.Resources.play
        Me.GameButton.Location = New System.Drawing.Point(155, 65)
        Me.GameButton.Name = "GameButton"
        Me.GameButton.Size = New System.Drawing.Size(131, 70)
        Me.GameButton.TabIndex = 1
        Me.GameButton.Text = "Game"
        Me.GameButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.GameButton, "Change game settings.")
        Me.GameButton.UseVisualStyleBackColor = True
        '
        'UpdatesButton
        '
        Me.UpdatesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdatesButton.ForeColor = System.Drawing.Color.White
        Me.UpdatesButton.Image = Global.PKMNCC.My.Resources.Resources.Internet
        Me.UpdatesButton.Location = New System.Drawing.Point(298, 65)
        Me.UpdatesButton.Name = "UpdatesButton"
        Me.UpdatesButton.Size = New System.Drawing.Size(131, 70)
        Me.UpdatesButton.TabIndex = 2
        Me.UpdatesButton.Text = "Updates"
        Me.UpdatesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.UpdatesButton, "Change update settings.")
        Me.UpdatesButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CloseButton.Location = New System.Drawing.Point(329, 147)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 24)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SettingsPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(441, 183)
        Me.Controls.Add(Me.GeneralButton)
        Me.Controls.Add(Me.GameButton)
        Me.Controls.Add(Me.UpdatesButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsPanel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings Panel"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents TitleLabel As Label
    Friend WithEvents GeneralButton As Button
    Friend WithEvents GameButton As Button
    Friend WithEvents UpdatesButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents ToolTip1 As ToolTip
End Class
