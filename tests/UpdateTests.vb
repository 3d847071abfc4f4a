' Game updates, the forced reinstall and the launcher update, against the update server.
Public Class UpdateTests
    <Fact>
    Public Sub Play_NewVersion_PromptUpdateDownloadsUnpacksRecordsAndPlays()
        Run(Sub()
                ' Older than the server's 2.0 from Harness.Reset, so Play shows the Game Update
                ' prompt.
                Settings.BuildVersion = "1.0"
                Dim launcher = OpenMain()
                Using prompts As New Dialogs(other:=Sub(prompt) CType(prompt, UpdaterPromptGame).UpdateButton.PerformClick())
                    launcher.PlayButton.PerformClick()
                    Assert.True(WaitFor(Function() Started().Contains("pkmncc.exe")))
                    Assert.Equal({"Game Update"}, prompts.Titles)
                End Using
                ' Recorded both in pkmnccgv.txt in the launcher's folder and in BuildVersion, as
                ' CheckWriteVersion does.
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
                ' Later closes the prompt without downloading, so each Play click must ask again.
                Using prompts As New Dialogs(other:=Sub(prompt) CType(prompt, UpdaterPromptGame).LaterButton.PerformClick())
                    For Each attempt In {1, 2, 3}
                        launcher.PlayButton.PerformClick()
                        ' Waiting for the count to reach the attempt number ties each prompt to
                        ' its own click.
                        Assert.True(WaitFor(Function() prompts.Titles.Count = attempt))
                    Next
                    Assert.Equal({"Game Update", "Game Update", "Game Update"}, prompts.Titles)
                End Using
                Assert.Empty(Started())
            End Sub)
    End Sub

    <Fact>
    Public Sub ForceGameReinstall_DownloadsAndPlays_FailedDownloadRecordsAndStartsNothing()
        Run(Sub()
                Dim launcher = OpenMain()
                Dim offThread As Boolean
                ' Set if Label1's text ever changes off the form's thread, such as from the
                ' download worker.
                AddHandler launcher.Label1.TextChanged, Sub() offThread = offThread OrElse launcher.InvokeRequired
                Dim reinstall = Sub()
                                    Dim general = Forms.SettingsPanelGeneral
                                    general.Show()
                                    general.TabControl1.SelectedTab = general.TabPage6
                                    general.ReinstallButton.PerformClick()
                                End Sub
                ' With no game present, the reinstall downloads 2.0 and starts it.
                reinstall()
                Assert.True(WaitFor(Function() Started().Contains("pkmncc.exe")))
                Assert.True(WaitFor(Function() launcher.Visible))
                Assert.False(offThread)

                ' A newer version whose download breaks off, then one whose server is gone.
                File.WriteAllText(Path.Combine(ServerFolder, "pkmnccgv.txt"), "3.0")
                ' No longer a valid zip, while the version file now offers 3.0.
                File.WriteAllText(Path.Combine(ServerFolder, "pkmncc.zip"), "cut off")
                ' Both failures, a broken archive and then an unreachable server, must end in
                ' exactly one Connection Error box.
                For Each server In {ServerUrl, DeadServer}
                    Settings.Item("UpdateServer") = server
                    Using boxes As New Dialogs()
                        reinstall()
                        Assert.True(WaitFor(Function() Not launcher.BuildDownloader.IsBusy))
                        Assert.Equal({"Connection Error"}, boxes.Titles)
                    End Using
                    Assert.True(launcher.Visible AndAlso launcher.PlayButton.Enabled)
                    ' Still the 2.0 of the first reinstall: a failed update must not record 3.0.
                    Assert.Equal("2.0", Settings.BuildVersion)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub CheckWriteVersion_WritesBothPlacesAndKeepsThemWhenServerUnreachable()
        Run(Sub()
                ' Called directly, with no form open, against the server's 2.0.
                CheckWriteVersion()
                Assert.Equal("2.0", File.ReadAllText("pkmnccgv.txt"))
                Assert.Equal("2.0", Settings.BuildVersion)
                Settings.Item("UpdateServer") = DeadServer
                ' Nothing listens on port 1; the empty Catch leaves both stored values as they
                ' were.
                CheckWriteVersion()
                Assert.Equal("2.0", File.ReadAllText("pkmnccgv.txt"))
                Assert.Equal("2.0", Settings.BuildVersion)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateLauncher_FailedDownloadKeepsLauncher_ThenDownloadsAndStartsInstallerAndCloses()
        Run(Sub()
                Settings.BuildVersion = "1.0"
                Dim launcher = OpenMain()
                Dim offThread As Boolean
                AddHandler launcher.Label1.TextChanged, Sub() offThread = offThread OrElse launcher.InvokeRequired
                Dim setup As String = Path.Combine(ServerFolder, "setup.exe")
                Dim installer As Byte() = File.ReadAllBytes(setup)
                ' Removed so that the first launcher update gets a 404 and fails, then put back.
                File.Delete(setup)
                Using boxes As New Dialogs()
                    Forms.SettingsPanelUpdates.Show()
                    Forms.SettingsPanelUpdates.UpdateLauncherButton.PerformClick()
                    Assert.True(WaitFor(Function() Not launcher.Updater.IsBusy))
                    Assert.Equal({"Connection Error"}, boxes.Titles)
                End Using
                ' After the failure the launcher stays open and usable and the stored game version
                ' is unchanged.
                Assert.False(launcher.IsDisposed)
                Assert.True(launcher.CloseButton.Enabled)
                Assert.Equal("1.0", Settings.BuildVersion)
                File.WriteAllBytes(setup, installer)

                Dim panel = Forms.SettingsPanelUpdates
                panel.Show()
                panel.UpdateLauncherButton.PerformClick()
                ' The panel closes itself right after starting the worker, before the download
                ' ends.
                Assert.True(panel.IsDisposed)
                ' On success the installer is saved as update.exe in the launcher's folder and
                ' started, and the launcher closes.
                Assert.True(WaitFor(Function() launcher.IsDisposed))
                Assert.True(File.Exists("update.exe"))
                Assert.True(WaitFor(Function() Started().Contains("update.exe")))
                ' Progress text, as in the reinstall test, must be set only on the form's thread.
                Assert.False(offThread)
            End Sub)
    End Sub
End Class
