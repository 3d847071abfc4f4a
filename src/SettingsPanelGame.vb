' Lets the user edit game options: on open it copies stored values from My.Settings into the
' form's controls, and on close it writes them back to My.Settings and into an emptied game.ini
' under a [GamePlay] section. Sliders and the volume bar update their labels as they move, and the
' mute and random-stage checkboxes disable the control they pair with. Volume and mute changes are
' held in the controls until the form closes, but StageRandom is changed in settings as soon as
' its checkbox changes. Most settings are 0/1 flags that the load routine turns into checkbox
' states.
Imports System.ComponentModel
Imports System.IO
Public Class SettingsPanelGame
    ''' <summary>
    ''' Closing raises Settings_Closing, so going back still writes game.ini and the settings.
    ''' </summary>
    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        SettingsPanel.Show()
        Me.Close()
    End Sub
    Private Sub SettingsPanelGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The stored index must be a valid item of the dropdown, because assigning an out-of-range
        ' SelectedIndex throws.
        StageDropDown.SelectedIndex = My.Settings.StageSetting
        ' Changing Checked here raises RandomCheckBox_CheckedChanged, which disables the dropdown
        ' when random is on.
        If My.Settings.StageRandom = 0 Then
            RandomCheckBox.Checked = False
        Else
            RandomCheckBox.Checked = True
        End If
        ' TrackBar throws if the stored value falls outside the slider's Minimum to Maximum range.
        RoundSlider.Value = My.Settings.RoundVSSetting
        RoundSliderLabel.Text = RoundSlider.Value
        RoundTimerSlider.Value = My.Settings.RoundTimerSetting
        RTSliderLabel.Text = RoundTimerSlider.Value
        ' Only 0 and 1 are mapped, so any other stored value leaves the checkbox in its designer
        ' state.
        If My.Settings.ControllerSetting = 0 Then
            ControllerCheckBox.Checked = False
        End If
        If My.Settings.ControllerSetting = 1 Then
            ControllerCheckBox.Checked = True
        End If
        HorizPixelNUD.Value = My.Settings.HorizontalWindow
        VertPixelNUD.Value = My.Settings.VerticalWindow
        If My.Settings.FullScreenSetting = 0 Then
            FullscreenCheckBox.Checked = False
        End If
        If My.Settings.FullScreenSetting = 1 Then
            FullscreenCheckBox.Checked = True
        End If

        ' When unmuted, a stored volume of 0 becomes 30, so the bar is never left empty. When
        ' muted, the bar shows 0 and is disabled, while GameVolume keeps the last unmuted level.
        If My.Settings.MuteGameVolume = 0 Then
            VolumeTrackBar.Value = My.Settings.GameVolume
            If My.Settings.GameVolume = 0 Then
                'Back up value
                VolumeTrackBar.Value = 30
                My.Settings.GameVolume = VolumeTrackBar.Value
            End If
            MVLabel.Text = My.Settings.GameVolume.ToString & "%"
            VolumeTrackBar.Enabled = True
            MuteCheckBox.Checked = False
        Else
            VolumeTrackBar.Value = 0
            MVLabel.Text = "Muted"
            VolumeTrackBar.Enabled = False
            MuteCheckBox.Checked = True
        End If

        If My.Settings.HitboxDebug = 0 Then
            HitboxDebugCheckBox.Checked = False
        Else
            HitboxDebugCheckBox.Checked = True
        End If
        If My.Settings.ObjectDebug = 0 Then
            ObjectDebugCheckBox.Checked = False
        Else
            ObjectDebugCheckBox.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' ValueChanged also fires for assignments made in code, so the label follows both user drags
    ''' and the values set in Load.
    ''' </summary>
    Private Sub RoundTimerSlider_ValueChanged(sender As Object, e As EventArgs) Handles RoundTimerSlider.ValueChanged
        RTSliderLabel.Text = RoundTimerSlider.Value
    End Sub


    Private Sub RoundSlider_ValueChanged(sender As Object, e As EventArgs) Handles RoundSlider.ValueChanged
        RoundSliderLabel.Text = RoundSlider.Value
    End Sub

    ''' <summary>
    ''' Scroll fires only when the user moves the bar, so code that sets the value also updates
    ''' MVLabel itself.
    ''' </summary>
    Private Sub VolumeTrackBar_Scroll(sender As Object, e As EventArgs) Handles VolumeTrackBar.Scroll
        MVLabel.Text = VolumeTrackBar.Value & "%"
    End Sub

    Private Sub MuteCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles MuteCheckBox.CheckedChanged
        ' Muting sets the bar to 0 but leaves GameVolume unchanged. Unmuting restores that stored
        ' level, and a stored 0 becomes 30 and is written back.
        If MuteCheckBox.Checked = True Then
            VolumeTrackBar.Value = 0
            MVLabel.Text = "Muted"
            VolumeTrackBar.Enabled = False
        Else
            VolumeTrackBar.Value = My.Settings.GameVolume
            If My.Settings.GameVolume = 0 Then
                'Return to a default value
                VolumeTrackBar.Value = 30
                My.Settings.GameVolume = VolumeTrackBar.Value
            End If
            MVLabel.Text = My.Settings.GameVolume.ToString & "%"
            VolumeTrackBar.Enabled = True
        End If
    End Sub

    Private Sub AntiMicroXLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AntiMicroXLink.LinkClicked
        Call AntiMicro()
    End Sub

    Private Sub TutorialLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles TutorialLink.LinkClicked
        Process.Start("https://youtu.be/wQ9sO13ic6U")
    End Sub

    Private Sub Settings_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Only the unmuted path copies the bar into GameVolume, so a muted close keeps the
        ' previous level for the next unmute.
        If MuteCheckBox.Checked = True Then
            My.Settings.MuteGameVolume = 1
        Else
            My.Settings.MuteGameVolume = 0
            My.Settings.GameVolume = VolumeTrackBar.Value
        End If
        ' Creating and disposing the file, then writing empty text, leaves game.ini empty. The
        ' appending StreamWriter therefore rebuilds the whole file on every close.
        File.Create("game.ini").Dispose()
        File.WriteAllText("game.ini", "")
        Dim sw As New StreamWriter("game.ini", True)
        sw.WriteLine("[GamePlay]")
        sw.WriteLine("Editor.TestPlay.Player0.cpu=0")
        sw.WriteLine("Editor.TestPlay.Player1.cpu=1")
        If HitboxDebugCheckBox.Checked = False Then
            sw.WriteLine("Editor.TestPlay.HitJudge=0")
            My.Settings.HitboxDebug = 0
            My.Settings.Save()
        ElseIf HitboxDebugCheckBox.Checked = True Then
            sw.WriteLine("Editor.TestPlay.HitJudge=1")
            My.Settings.HitboxDebug = 1
            My.Settings.Save()
        End If
        If ObjectDebugCheckBox.Checked = False Then
            sw.WriteLine("Editor.TestPlay.GameInformation=0")
            My.Settings.ObjectDebug = 0
            My.Settings.Save()
        ElseIf ObjectDebugCheckBox.Checked = True Then
            sw.WriteLine("Editor.TestPlay.GameInformation=1")
            My.Settings.ObjectDebug = 1
            My.Settings.Save()
        End If
        ' Random.Next(0, 11) excludes its upper bound, so the stage is 0 through 10. The pick is
        ' stored as StageSetting, so the next Load preselects it, and it is persisted by the later
        ' Save calls.
        If RandomCheckBox.Checked = True Then
            Dim r As New Random
            Dim rInt As Integer = r.Next(0, 11)
            sw.WriteLine("Editor.TestPlay.StageNb=" + rInt.ToString)
            My.Settings.StageSetting = rInt
        Else
            Dim index As Integer = StageDropDown.SelectedIndex
            sw.WriteLine("Editor.TestPlay.StageNb=" + index.ToString)
            My.Settings.StageSetting = index
            My.Settings.Save()
        End If
        If ControllerCheckBox.Checked = True Then
            sw.WriteLine("Editor.TestPlay.JoyStick=1")
            My.Settings.ControllerSetting = 1
            My.Settings.Save()
        ElseIf ControllerCheckBox.Checked = False Then
            sw.WriteLine("Editor.TestPlay.JoyStick=0")
            My.Settings.ControllerSetting = 0
            My.Settings.Save()
        End If
        sw.WriteLine("Editor.TestPlay.time=" + RoundTimerSlider.Value.ToString)
        My.Settings.RoundTimerSetting = RoundTimerSlider.Value.ToString
        sw.WriteLine("Editor.TestPlay.VSSinglePlay=" + RoundSlider.Value.ToString)
        My.Settings.RoundVSSetting = RoundSlider.Value.ToString
        Dim horizontalWindow As String = HorizPixelNUD.Value.ToString
        Dim verticalWindow As String = VertPixelNUD.Value.ToString
        sw.WriteLine("GameWindowSize_x=" + horizontalWindow)
        sw.WriteLine("GameWindowSize_y=" + verticalWindow)
        My.Settings.HorizontalWindow = horizontalWindow
        My.Settings.VerticalWindow = verticalWindow
        My.Settings.Save()
        If FullscreenCheckBox.Checked = True Then
            sw.WriteLine("GameScreenMode=1")
            My.Settings.FullScreenSetting = 1
            My.Settings.Save()
        ElseIf FullscreenCheckBox.Checked = False Then
            sw.WriteLine("GameScreenMode=0")
            My.Settings.FullScreenSetting = 0
            My.Settings.Save()
        End If
        ' Closing the writer flushes the buffered lines; without it game.ini could stay empty.
        sw.Close()
    End Sub

    ''' <summary>
    ''' StageRandom changes in memory at once but reaches disk only through the Save calls made in
    ''' Settings_Closing.
    ''' </summary>
    Private Sub RandomCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles RandomCheckBox.CheckedChanged
        If RandomCheckBox.Checked = True Then
            StageDropDown.Enabled = False
            My.Settings.StageRandom = 1
        Else
            StageDropDown.Enabled = True
            My.Settings.StageRandom = 0
        End If
    End Sub
End Class
