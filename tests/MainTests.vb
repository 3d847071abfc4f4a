' Main: the start, Play, Netplay, the controller button and the window.
Public Class MainTests
    <Fact>
    Public Sub Start_WithoutGame_AsksToDownloadAndDeletesLeftoverUpdate()
        Run(Sub()
                ' A stray update.zip; starting without a game installed is expected to delete it.
                File.WriteAllText("update.zip", "left over")
                Dim launcher = OpenMain()
                Assert.True(launcher.Label1.Visible)
                Assert.Equal("Click the play button to download the required files.", launcher.Label1.Text)
                Assert.False(File.Exists("update.zip"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Play_SameVersion_StartsGameAndHidesLauncherUntilItExits()
        Run(Sub()
                ' Equal to the 2.0 that Harness.Reset puts on the server, so Play starts the game
                ' with no update prompt.
                Settings.BuildVersion = "2.0"
                Install("pkmncc.exe")
                Dim launcher = OpenMain()
                launcher.PlayButton.PerformClick()
                Assert.True(WaitFor(Function() Started().Contains("pkmncc.exe")))
                Assert.False(launcher.Visible)
                Assert.True(WaitFor(Function() launcher.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub Play_ServerUnreachable_PlaysOffline()
        Run(Sub()
                ' Nothing listens on port 1, so the version check fails and Play is expected to
                ' start the installed game anyway.
                Settings.Item("UpdateServer") = DeadServer
                Install("pkmncc.exe")
                Dim launcher = OpenMain()
                launcher.PlayButton.PerformClick()
                Assert.True(WaitFor(Function() Started().Contains("pkmncc.exe")))
                Assert.True(WaitFor(Function() launcher.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub Netplay_SameVersion_StartsClientAndClosesLauncherWhenSetToClose()
        Run(Sub()
                Settings.BuildVersion = "2.0"
                ' With 0 the launcher is closed instead of hidden, and closing a shown form
                ' disposes it.
                Settings.LauncherReappear = "0"
                Install("LilithPort.exe")
                Dim launcher = OpenMain()
                launcher.OnlineButton.PerformClick()
                Assert.True(WaitFor(Function() launcher.IsDisposed))
                Assert.True(WaitFor(Function() Started().Contains("LilithPort.exe")))
            End Sub)
    End Sub

    <Fact>
    Public Sub Netplay_ServerUnreachable_ShowsLoadErrorAndStartsNothing()
        Run(Sub()
                ' Only LilithPort.exe is installed; the expected title is the one OfflineMode
                ' shows when pkmncc.exe is missing, so netplay stops there.
                Settings.Item("UpdateServer") = DeadServer
                Install("LilithPort.exe")
                Dim launcher = OpenMain()
                Using boxes As New Dialogs()
                    launcher.OnlineButton.PerformClick()
                    Assert.True(WaitFor(Function() boxes.Titles.Count > 0))
                    Assert.Equal({"Game Load Error"}, boxes.Titles)
                End Using
                Assert.Empty(Started())
            End Sub)
    End Sub

    <Fact>
    Public Sub AntiMicroX_MissingShowsErrorThenControllerLinkStartsIt()
        Run(Sub()
                Dim launcher = OpenMain()
                Using boxes As New Dialogs()
                    ' No WaitFor is needed: the error box is modal, Dialogs' timer ticks inside
                    ' its message loop, and the click returns only once the box is answered.
                    launcher.AntiMicroButton.PerformClick()
                    Assert.Equal({"AntiMicroX Load Error"}, boxes.Titles)
                End Using
                Install(Path.Combine("antimicrox", "antimicrox.exe"))
                Forms.SettingsPanelGame.Show()
                ClickLink(Forms.SettingsPanelGame.AntiMicroXLink)
                Assert.True(WaitFor(Function() Started("antimicrox").Contains("antimicrox.exe")))
            End Sub)
    End Sub

    <Fact>
    Public Sub Window_MovesTogglesMenuAndMinimisesToTray()
        Run(Sub()
                Dim launcher = OpenMain()
                Dim start As Point = launcher.Location
                ' Down at (10,10) then a move to (30,25) should shift the window by (20,15); the
                ' handlers are called directly since no real mouse reaches the form.
                launcher.MoveForm_MouseDown(launcher, New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                launcher.MoveForm_MouseMove(launcher, New MouseEventArgs(MouseButtons.None, 0, 30, 25, 0))
                launcher.MoveForm_MouseUp(launcher, New MouseEventArgs(MouseButtons.Left, 1, 30, 25, 0))
                Assert.Equal(New Point(start.X + 20, start.Y + 15), launcher.Location)

                launcher.MenuButton.PerformClick()
                Assert.True(launcher.MainMenu.Visible)
                launcher.MenuButton.PerformClick()
                Assert.False(launcher.MainMenu.Visible)

                launcher.MinimiseButton.PerformClick()
                Assert.True(WaitFor(Function() launcher.WindowState = FormWindowState.Minimized))
                Assert.True(launcher.Visible)
                launcher.WindowState = FormWindowState.Normal
                Assert.True(WaitFor(Function() launcher.WindowState = FormWindowState.Normal))
                ' With Minimising at 1 the minimise button hides the window and shows the tray
                ' icon instead.
                Settings.Minimising = "1"
                launcher.MinimiseButton.PerformClick()
                Assert.True(WaitFor(Function() Not launcher.Visible))
                Assert.True(launcher.SysTrayIcon.Visible)
            End Sub)
    End Sub
End Class
