''' <summary>
''' Serves as a hub: each section button shows one settings panel and then closes this form so the
''' panel takes its place, and the Updates panel's Back button shows the hub again.
''' </summary>
Public Class SettingsPanel
    Private Sub GeneralButton_Click(sender As Object, e As EventArgs) Handles GeneralButton.Click
        SettingsPanelGeneral.Show()
        Me.Close()
    End Sub

    Private Sub GameButton_Click(sender As Object, e As EventArgs) Handles GameButton.Click
        SettingsPanelGame.Show()
        Me.Close()
    End Sub

    Private Sub UpdatesButton_Click(sender As Object, e As EventArgs) Handles UpdatesButton.Click
        SettingsPanelUpdates.Show()
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
