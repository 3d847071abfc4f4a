' Game updates, the forced reinstall and the launcher update, against the update server.
Public Class UpdateTests
    <Fact>
    Public Sub Play_NewVersion_PromptUpdateDownloadsUnpacksRecordsAndPlays()
        Run(Sub()
                Settings.BuildVersion = "1.0"
                Dim launcher = OpenMain()
                Using prompts As New Dialogs(other:=Sub(prompt) CType(prompt, UpdaterPromptGame).UpdateButton.PerformClick())
                    launcher.PlayButton.PerformClick()
                    Assert.True(WaitFor(Function() Started().Contains("pkmncc.exe")))
                    Assert.Equal({"Game Update"}, prompts.Titles)
                End Using
                Assert.Equal("2.0", File.ReadAllText("pkmnccgv.txt"))
                Assert.Equal("2.0", Settings.BuildVersion)
                Assert.True(WaitFor(Function() launcher.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub Play_NewVersionCancelledThreeTimes_AsksEachTimeAndStartsNothing()
        Run(Sub()
                Settings.BuildVersion = "1.0"
                Dim launcher = OpenMain()
                Using prompts As New Dialogs(other:=Sub(prompt) CType(prompt, UpdaterPromptGame).LaterButton.PerformClick())
                    For Each attempt In {1, 2, 3}
                        launcher.PlayButton.PerformClick()
                        Assert.True(WaitFor(Function() prompts.Titles.Count = attempt))
                    Next
                    Assert.Equal({"Game Update", "Game Update", "Game Update"}, prompts.Titles)
                End Using
                Assert.Empty(Started())
            End Sub)
    End Sub

    <Fact>
    Public Sub ForceGameReinstall_DownloadsAndPlays()
        Run(Sub()
                Dim launcher = OpenMain()
                Dim general = Forms.SettingsPanelGeneral
                general.Show()
                general.TabControl1.SelectedTab = general.TabPage6
                general.ReinstallButton.PerformClick()
                Assert.True(WaitFor(Function() Started().Contains("pkmncc.exe")))
                Assert.True(WaitFor(Function() launcher.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub CheckWriteVersion_WritesBothPlacesAndKeepsThemWhenServerUnreachable()
        Run(Sub()
                CheckWriteVersion()
                Assert.Equal("2.0", File.ReadAllText("pkmnccgv.txt"))
                Assert.Equal("2.0", Settings.BuildVersion)
                Settings.Item("UpdateServer") = DeadServer
                CheckWriteVersion()
                Assert.Equal("2.0", File.ReadAllText("pkmnccgv.txt"))
                Assert.Equal("2.0", Settings.BuildVersion)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateLauncher_DownloadsAndStartsInstallerThenCloses()
        Run(Sub()
                Dim launcher = OpenMain()
                Dim panel = Forms.SettingsPanelUpdates
                panel.Show()
                panel.UpdateLauncherButton.PerformClick()
                Assert.True(panel.IsDisposed)
                Assert.True(WaitFor(Function() launcher.IsDisposed))
                Assert.True(File.Exists("update.exe"))
                Assert.True(WaitFor(Function() Started().Contains("update.exe")))
            End Sub)
    End Sub
End Class
