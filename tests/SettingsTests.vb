' The settings hub and its panels, and the About and What's New dialogs.
Public Class SettingsTests
    <Fact>
    Public Sub SettingsLink_OpensHub_HubOpensEachPanel_BackReturnsToHub()
        Run(Sub()
                Dim launcher = OpenMain()
                ' ClickLink raises LinkClicked through the protected OnLinkClicked by reflection,
                ' as a real click would.
                ClickLink(launcher.SettingsLink)
                Assert.True(Forms.SettingsPanel.Visible)
                ' Each hub button closes the hub, which disposes it, so Forms.SettingsPanel
                ' afterwards gives a new default instance, the one each Back button shows.
                Forms.SettingsPanel.GeneralButton.PerformClick()
                Assert.False(Forms.SettingsPanel.Visible)
                Assert.True(Forms.SettingsPanelGeneral.Visible)
                Forms.SettingsPanelGeneral.BackButton.PerformClick()
                Assert.True(Forms.SettingsPanel.Visible)
                Forms.SettingsPanel.GameButton.PerformClick()
                Assert.True(Forms.SettingsPanelGame.Visible)
                Forms.SettingsPanelGame.BackButton.PerformClick()
                Assert.True(Forms.SettingsPanel.Visible)
                Forms.SettingsPanel.UpdatesButton.PerformClick()
                Assert.True(Forms.SettingsPanelUpdates.Visible)
                Forms.SettingsPanelUpdates.BackButton.PerformClick()
                Assert.True(Forms.SettingsPanel.Visible)
                Forms.SettingsPanel.CloseButton.PerformClick()
                Assert.False(Forms.SettingsPanel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub GamePanel_CloseWritesGameIniAndSavesWhatReopeningShows()
        Run(Sub()
                Dim game = Forms.SettingsPanelGame
                game.Show()
                ' Closing should write these values to game.ini in the fixed key order below; e.g.
                ' RoundSlider 5 becomes VSSinglePlay=5 and RoundTimerSlider 45 becomes time=45.
                game.StageDropDown.SelectedIndex = 3
                game.RoundSlider.Value = 5
                game.RoundTimerSlider.Value = 45
                game.HorizPixelNUD.Value = 1024
                game.VertPixelNUD.Value = 768
                game.ControllerCheckBox.Checked = True
                game.FullscreenCheckBox.Checked = True
                game.HitboxDebugCheckBox.Checked = True
                game.VolumeTrackBar.Value = 40
                game.Close()
                ' HitboxDebug gives HitJudge=1, Controller JoyStick=1 and Fullscreen
                ' GameScreenMode=1; the cpu and GameInformation lines come from controls this test
                ' leaves alone.
                Assert.Equal({"[GamePlay]", "Editor.TestPlay.Player0.cpu=0", "Editor.TestPlay.Player1.cpu=1",
                              "Editor.TestPlay.HitJudge=1", "Editor.TestPlay.GameInformation=0", "Editor.TestPlay.StageNb=3",
                              "Editor.TestPlay.JoyStick=1", "Editor.TestPlay.time=45", "Editor.TestPlay.VSSinglePlay=5",
                              "GameWindowSize_x=1024", "GameWindowSize_y=768", "GameScreenMode=1"}, File.ReadAllLines("game.ini"))

                ' Reload rereads the stored settings, so the reopened panel can only show what
                ' closing saved.
                Settings.Reload()
                game = Forms.SettingsPanelGame
                game.Show()
                Assert.Equal(3, game.StageDropDown.SelectedIndex)
                Assert.Equal(5, game.RoundSlider.Value)
                Assert.Equal(45, game.RoundTimerSlider.Value)
                Assert.Equal(1024D, game.HorizPixelNUD.Value)
                Assert.Equal(768D, game.VertPixelNUD.Value)
                Assert.True(game.ControllerCheckBox.Checked AndAlso game.FullscreenCheckBox.Checked AndAlso game.HitboxDebugCheckBox.Checked)
                ' Never ticked in this test, so it must still read unchecked after the round trip.
                Assert.False(game.ObjectDebugCheckBox.Checked)
                Assert.Equal(40, game.VolumeTrackBar.Value)
                Assert.False(game.MuteCheckBox.Checked)
                ' The one change of this round, checked after the next reload.
                game.MuteCheckBox.Checked = True
                game.Close()

                Settings.Reload()
                game = Forms.SettingsPanelGame
                game.Show()
                Assert.True(game.MuteCheckBox.Checked)
                Assert.Equal("Muted", game.MVLabel.Text)
                ' Unmuting brings back the volume of 40 saved before muting.
                game.MuteCheckBox.Checked = False
                Assert.Equal(40, game.VolumeTrackBar.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub GeneralPanel_ShowsGameIniStoresBehaviourImportsAndResetsAll()
        Run(Sub()
                ' A minimal game.ini whose text the General panel should show unchanged.
                File.WriteAllText("game.ini", "[GamePlay]")
                ' Turned off here so the reset further down is seen to bring it back to 1.
                Settings.updates = "0"
                Dim general = Forms.SettingsPanelGeneral
                general.Show()
                Assert.Equal("[GamePlay]", general.TextBox1.Text)
                ' Reload discards unsaved values, so the 0 and 1 asserted below prove each
                ' checkbox saved at once.
                general.CloseLauncher.Checked = True
                general.MinimiseBox.Checked = True
                Settings.Reload()
                Assert.Equal("0", Settings.LauncherReappear)
                Assert.Equal("1", Settings.Minimising)
                general.TabControl1.SelectedTab = general.TabPage6
                ' Import moves the chosen file over game.ini; choosing game.ini itself keeps it.
                Dim other As String = Path.Combine(Path.GetTempPath(), "pkmncc-import.ini")
                File.WriteAllText(other, "[Imported]")
                ' The first pass imports a separate file, which is moved; the second chooses
                ' game.ini itself, whose [Imported] text must survive being moved onto itself.
                For Each chosen In {other, Path.GetFullPath("game.ini")}
                    ' Dialogs answers Yes to any message box and types the chosen path into the
                    ' file dialog, then presses its Open button.
                    Using boxes As New Dialogs(DialogResult.Yes, Sub(dialog) ChooseFile(dialog, chosen))
                        general.ImportButton.PerformClick()
                    End Using
                    Assert.Equal("[Imported]", File.ReadAllText("game.ini"))
                Next
                ' The imported file was moved, not copied.
                Assert.False(File.Exists(other))
                Using boxes As New Dialogs(DialogResult.Yes)
                    general.ResetButton.PerformClick()
                    ' Both confirmations are answered Yes; the reset then removes game.ini and
                    ' sets LauncherReappear, Minimising and updates back to 1, 0 and 1.
                    Assert.Equal({"Reset Settings", "Reset Settings"}, boxes.Titles)
                End Using
                Assert.False(File.Exists("game.ini"))
                Assert.Equal("1", Settings.LauncherReappear)
                Assert.Equal("0", Settings.Minimising)
                Assert.Equal("1", Settings.updates)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdatesPanel_UntickedStoresZeroAndPlayTakesOfflineMode()
        Run(Sub()
                Settings.BuildVersion = "1.0"
                Dim launcher = OpenMain()
                ' 1.0 is older than the server's 2.0, which would otherwise lead to an update
                ' prompt.
                Dim panel = Forms.SettingsPanelUpdates
                panel.Show()
                Assert.True(panel.EnableUpdates.Checked)
                ' CheckedChanged stores 0 and saves at once.
                panel.EnableUpdates.Checked = False
                Assert.Equal("0", Settings.updates)
                Using boxes As New Dialogs()
                    ' With updates off, Play takes the offline path; no pkmncc.exe is installed,
                    ' so OfflineMode's Game Load Error appears and nothing starts.
                    launcher.PlayButton.PerformClick()
                    Assert.True(WaitFor(Function() boxes.Titles.Count > 0))
                    Assert.Equal({"Game Load Error"}, boxes.Titles)
                End Using
                Assert.Empty(Started())
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsGameVersion_WhatsNewOpens()
        Run(Sub()
                Settings.BuildVersion = "2.0"
                Dim launcher = OpenMain()
                ' Read inside the handler, because Dialogs closes the About box right after
                ' handing it over.
                Dim gameVersion As String = Nothing
                Using dialogs As New Dialogs(other:=Sub(dialog)
                                                        If TypeOf dialog Is About Then gameVersion = CType(dialog, About).GameVersionLabel.Text
                                                    End Sub)
                    ClickLink(launcher.AboutLink)
                    ' Each link opens a modal dialog that Dialogs closes before the click returns,
                    ' so titles arrive in click order.
                    ClickLink(launcher.UpdateLogLink)
                    Assert.Equal({"About", "What's New?"}, dialogs.Titles)
                End Using
                ' The stored BuildVersion is what About shows.
                Assert.Equal("Game version: 2.0", gameVersion)
            End Sub)
    End Sub
End Class
