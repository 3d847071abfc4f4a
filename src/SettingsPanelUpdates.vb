''' <summary>
''' Reflects the updates setting in one checkbox, storing 1 when ticked and 0 when not and saving at
''' once, and starts the launcher's own update on Main's Updater worker.
''' </summary>
Public Class SettingsPanelUpdates
    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        SettingsPanel.Show()
        Me.Close()
    End Sub

    Private Sub SettingsPanelUpdates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any value other than 0 counts as enabled; setting Checked here can raise CheckedChanged,
        ' which only writes back the same value.
        If My.Settings.updates = 0 Then
            EnableUpdates.Checked = False
        Else
            EnableUpdates.Checked = True
        End If
    End Sub

    Private Sub EnableUpdates_CheckedChanged(sender As Object, e As EventArgs) Handles EnableUpdates.CheckedChanged
        If EnableUpdates.Checked = True Then
            My.Settings.updates = 1
        Else
            My.Settings.updates = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub UpdateLauncherButton_Click(sender As Object, e As EventArgs) Handles UpdateLauncherButton.Click
        ' Download and run the launcher's update installer.
        Main.Updater.RunWorkerAsync()
        Me.Close()
    End Sub
End Class
