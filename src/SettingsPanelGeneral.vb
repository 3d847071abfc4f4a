#Region " [Imports] "

' // Imports:
Imports System.IO

#End Region
''' <summary>
''' Settings page that keeps two stored My.Settings numbers, LauncherReappear and Minimising, in
''' step with its check boxes and manages a game.ini file found by a path relative to the working
''' directory. On load the stored numbers are pushed into the boxes; after that, every
''' CheckedChanged handler writes the new number back and saves at once. The remaining buttons read,
''' export, import, delete, create or open that same game.ini. Reset also sets controls on the
''' SettingsPanelGame and SettingsPanelUpdates forms, and several buttons close this form after
''' showing another form or starting work elsewhere.
''' </summary>
Public Class SettingsPanelGeneral

#Region " [Form Load] "

    ''' <summary>
    ''' If setting a box here actually changes it, its CheckedChanged handler runs and saves the
    ''' value that was just read, so loading never alters the stored settings.
    ''' </summary>
    Private Sub SettingsPanelGeneral_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' //We need to set the settings back.
        If My.Settings.LauncherReappear = 0 Then
            CloseLauncher.Checked = True
        Else
            HideLauncher.Checked = True
        End If

        If My.Settings.Minimising = 0 Then
            MinimiseBox.Checked = False
        Else
            MinimiseBox.Checked = True
        End If

        ' Any failure to open or read game.ini, including it not existing, shows the placeholder
        ' text and disables Export, since there would be nothing to copy.
        Try
            Dim infile As StreamReader = File.OpenText("game.ini")
            TextBox1.Text = infile.ReadToEnd
            infile.Close()
        Catch
            TextBox1.Text = "Data has not yet been created."
            ExportButton.Enabled = False
        End Try

    End Sub

#End Region
#Region " [Launcher Behaviour] "

    Private Sub HideLauncher_CheckedChanged(sender As Object, e As EventArgs) Handles HideLauncher.CheckedChanged

        ' Only the box that becomes checked writes a value, so the event raised when a box is
        ' unchecked leaves the setting alone.
        If HideLauncher.Checked = True Then
            My.Settings.LauncherReappear = 1
            My.Settings.Save()
        End If

    End Sub

    Private Sub CloseLauncher_CheckedChanged(sender As Object, e As EventArgs) Handles CloseLauncher.CheckedChanged

        If CloseLauncher.Checked = True Then
            My.Settings.LauncherReappear = 0
            My.Settings.Save()
        End If

    End Sub

#End Region
#Region " [Navigation] "

    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click

        ' // Show the previous form.
        SettingsPanel.Show()
        Me.Close()

    End Sub

#End Region
#Region " [Minimising] "

    Private Sub MinimiseBox_CheckedChanged(sender As Object, e As EventArgs) Handles MinimiseBox.CheckedChanged

        ' Checked maps to 1 and unchecked to 0, which is the mapping the load handler reads back.
        If MinimiseBox.Checked = True Then
            My.Settings.Minimising = 1
        Else
            My.Settings.Minimising = 0
        End If
        My.Settings.Save()

    End Sub

#End Region
#Region " [Global Data Management] "

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click

        Dim SaveSettings As New SaveFileDialog

        SaveSettings.Filter = "INI (Win32 Settings) (*.ini)|*.ini"
        SaveSettings.CheckPathExists = True
        SaveSettings.Title = "Export PKMNCC Settings"
        SaveSettings.RestoreDirectory = True

        ' If the dialog is cancelled, nothing is read or written.
        If SaveSettings.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            Try

                ' game.ini is read again here instead of reusing TextBox1, so the export holds the
                ' file as it is now, and the box is refreshed as well. A read failure lands in the
                ' same catch as a write failure.
                TextBox1.Text = File.ReadAllText("game.ini")
                Dim Writer As StreamWriter = File.CreateText(SaveSettings.FileName)
                Writer.Write(TextBox1.Text)
                Writer.Flush()
                Writer.Close()

            Catch ex As Exception
                MsgBox("Unable to export the selected Win32 Settings file. Do you have writing permissions?", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "File Export Error")
            End Try

        End If

    End Sub

    Private Sub ResetButton_Click(sender As Object, e As EventArgs) Handles ResetButton.Click

        Dim ask = MsgBox("Are you sure you want to reset all settings? This will reset every setting back to default.", MsgBoxStyle.YesNo, "Reset Settings")
        If ask = MsgBoxResult.Yes Then

            ' A failed delete is only reported, and the rest of the reset still runs.
            Try
                File.Delete("game.ini")
            Catch ex As Exception
                MsgBox("Could not find game.ini, continuing the reset remaining settings.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "File Not Found")
            End Try

            ' These assignments go through the CheckedChanged handlers above, so a changed box
            ' saves its setting. For example, a stored LauncherReappear of 0 becomes 1 and is
            ' saved.
            HideLauncher.Checked = True
            MinimiseBox.Checked = False
            SettingsPanelGame.StageDropDown.SelectedItem = "New York Sky"
            SettingsPanelGame.RoundSlider.Value = 2
            SettingsPanelGame.RoundTimerSlider.Value = 60
            SettingsPanelGame.ControllerCheckBox.Checked = False
            SettingsPanelGame.HorizPixelNUD.Value = 1280
            SettingsPanelGame.VertPixelNUD.Value = 900
            SettingsPanelGame.FullscreenCheckBox.Checked = False
            SettingsPanelGame.HitboxDebugCheckBox.Checked = False
            SettingsPanelGame.ObjectDebugCheckBox.Checked = False
            SettingsPanelUpdates.EnableUpdates.Checked = True
            MsgBox("Global settings reset to defaults.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Reset Settings")

        End If

    End Sub

    ''' <summary>
    ''' File.Move takes the chosen file away from where it was. Any exception from the dialog, the
    ''' moves or the delete ends in the single error message below.
    ''' </summary>
    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click

        Try
            Dim GetSettings As New OpenFileDialog
            Dim FinalSettings As String

            GetSettings.Filter = "INI (Win32 Settings) (*.ini)|*.ini"
            GetSettings.CheckFileExists = True
            GetSettings.Title = "Import PKMNCC Settings"
            GetSettings.RestoreDirectory = True

            If GetSettings.ShowDialog = Windows.Forms.DialogResult.OK Then

                FinalSettings = GetSettings.FileName

                If File.Exists("game.ini") Then
                    Dim ask = MsgBox("game.ini already exists, do you want to overwrite it?", MsgBoxStyle.YesNo, "File Overwrite")
                    If ask = MsgBoxResult.Yes Then
                        ' File.Move throws if the destination already exists, so the chosen file is
                        ' moved in beside game.ini first and the old game.ini is deleted only once
                        ' that has worked. Answering No leaves both files as they were and shows no
                        ' message.
                        File.Move(FinalSettings, "game.ini.import")
                        File.Delete("game.ini")
                        File.Move("game.ini.import", "game.ini")
                        MsgBox("File imported successfully.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "File Import")
                    End If
                Else
                    ' With no game.ini present, the chosen file is moved straight into its place.
                    File.Move(FinalSettings, "game.ini")
                    MsgBox("File imported successfully.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "File Import")
                End If

            End If

        Catch ex As Exception
            MsgBox("Unable to import the selected Win32 Settings file. Does the file exist?", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "File Import Error")
        End Try

    End Sub

#End Region
#Region " [PKMNCC Data Management] "

    Private Sub EditButton_Click(sender As Object, e As EventArgs) Handles EditButton.Click

        If File.Exists("game.ini") = True Then
            ' Process.Start hands the file to whatever program the shell associates with .ini
            ' files.
            Process.Start("game.ini")
            Me.Close()
        Else
            ' The empty file is created and its handle disposed right away, so the editor that
            ' opens it next is not blocked by a handle held by this process.
            File.Create("game.ini").Dispose()
            Process.Start("game.ini")
            Me.Close()
        End If

    End Sub

    Private Sub ReinstallButton_Click(sender As Object, e As EventArgs) Handles ReinstallButton.Click

        ' // Reinstall the game
        Main.BuildDownloader.RunWorkerAsync()
        Me.Close()

    End Sub

#End Region

End Class
