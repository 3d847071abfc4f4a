Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports Ionic.Zip
Imports Microsoft.Win32
Imports Microsoft.Win32.SafeHandles
Imports System.Threading
Imports Microsoft.WindowsAPICodePack.Taskbar
''' <summary>
''' Runs a borderless launcher window that the user drags by its background images. Play and netplay
''' start only after a short progress-bar countdown, and the launcher first compares a version
''' string fetched over HTTP with the saved build version. Two BackgroundWorker downloads share one
''' pattern. The worker thread streams a file to disk in 4 KB chunks, pushes label text to the UI
''' through Invoke and percentages through ReportProgress, and sets e.Cancel on failure so the
''' completion handler can tell a failed run from a finished one. Updater fetches a launcher
''' installer, runs it and closes the form; BuildDownloader fetches and unpacks a game zip into the
''' startup folder and then launches the game.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Shared by the form, LauncherImage and PictureBox1 drag handlers: a left-button press sets it
    ''' and a left-button release clears it, so all three sets of handlers see the same drag state.
    ''' </summary>
    Public MoveForm As Boolean
    ''' <summary>
    ''' Cursor position at the press, in the client coordinates of the control that was pressed;
    ''' each move adds the offset from this point to the form's location.
    ''' </summary>
    Public MoveForm_MousePosition As Point
    ''' <summary>
    ''' Starts a drag from PictureBox1; only the left button begins one.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = MouseButtons.Left Then
            MoveForm = True
            MoveForm_MousePosition = e.Location
        End If
    End Sub

    ''' <summary>
    ''' Worked example: pressed at (10, 10), a move event at (15, 12) shifts the form by (5, 2); the
    ''' picture box moves with the form, so the cursor is back at (10, 10) relative to it and the
    ''' next offset starts from zero instead of accumulating.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If MoveForm Then
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    ''' <summary>
    ''' Only a left-button release ends the drag and resets the cursor; releasing another button
    ''' leaves a drag in progress.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        If e.Button = MouseButtons.Left Then
            MoveForm = False
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same drag logic as the PictureBox1 handlers, hooked to the form surface and the background
    ''' image.
    ''' </summary>
    Public Sub MoveForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, LauncherImage.MouseDown
        If e.Button = MouseButtons.Left Then
            MoveForm = True
            MoveForm_MousePosition = e.Location
        End If
    End Sub

    Public Sub MoveForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, LauncherImage.MouseMove
        If MoveForm Then
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    Public Sub MoveForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, LauncherImage.MouseUp
        If e.Button = MouseButtons.Left Then
            MoveForm = False
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every later file operation uses bare names such as pkmncc.exe and update.zip, so the
        ' working directory is pinned to the executable's folder before any of them run.
        Environment.CurrentDirectory = Application.StartupPath
        ' A missing game executable is treated as a first run, and the label tells the user that
        ' pressing play will fetch the files.
        If File.Exists("pkmncc.exe") = False Then
            Label1.Visible = True
            Label1.Text = "Click the play button to download the required files."
        Else
            Label1.Visible = False
            Label1.Text = ""
        End If
        ' Removes leftovers from an earlier update download; the empty Catch blocks swallow the
        ' failure when a file is absent or locked, so loading never stops here.
        Try
            My.Computer.FileSystem.DeleteFile("update.zip")
        Catch
        End Try
        Try
            My.Computer.FileSystem.DeleteFile("update.exe")
        Catch
        End Try
        CheckForIllegalCrossThreadCalls = False
        ' Reparenting makes these controls children of the background picture box, so they are
        ' drawn on top of its image rather than on the form.
        TitleLabel.Parent = LauncherImage
        CloseButton.Parent = LauncherImage
        MinimiseButton.Parent = LauncherImage
        DiscordButton.Parent = LauncherImage
        WikiButton.Parent = LauncherImage
        PictureBox1.Parent = LauncherImage
        PKMNCCLink.Parent = LauncherImage
        MenuButton.Parent = LauncherImage
        HistoricButton.Parent = LauncherImage
        Label1.Parent = LauncherImage
        ' These links belong to the menu and are shown and hidden together with it.
        UpdateLogLink.Parent = MainMenu
        AboutLink.Parent = MainMenu
        SettingsLink.Parent = MainMenu
        ' Picks the background by the current hour: from 0 through 18 the first image with white
        ' text, and otherwise the second image with black text.
        If DateTime.Now.Hour <= 18 Then
            LauncherImage.Image = My.Resources.PKMNCCIMAGE1
            Label1.ForeColor = Color.White
            TitleLabel.ForeColor = Color.White
        ElseIf DateTime.Now.Hour <= 0 Then
            LauncherImage.Image = My.Resources.PKMNCCIMAGE3
            Label1.ForeColor = Color.White
            TitleLabel.ForeColor = Color.White
        Else
            LauncherImage.Image = My.Resources.PKMNCCIMAGE2
            Label1.ForeColor = Color.Black
            TitleLabel.ForeColor = Color.Black
        End If
    End Sub

#Region "Play Controls"
    ''' <summary>
    ''' Countdown before single player: each tick adds 5, so from zero the bar takes 20 ticks to
    ''' reach 100, and the taskbar button mirrors it. The bar is left at 100 afterwards; only the
    ''' downloaders' completion handlers reset it.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(5)
        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle)
        ' The timer is stopped before SinglePlayer runs. SinglePlayer can open a modal dialog, and
        ' a WinForms timer keeps ticking through the message loop that ShowDialog runs.
        If ProgressBar1.Value = 100 Then
            Timer1.Stop()
            SinglePlayer()
        End If
    End Sub
    ''' <summary>
    ''' Same countdown as Timer1_Tick, but it ends in OnlineMultiplayer.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ProgressBar1.Increment(5)
        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle)
        If ProgressBar1.Value = 100 Then
            Timer2.Stop()
            OnlineMultiplayer()
        End If
    End Sub
    ''' <summary>
    ''' When the updates setting is 1, it downloads the latest version text from zipver and launches
    ''' the game only if that text matches My.Settings.BuildVersion. A mismatch opens
    ''' UpdaterPromptGame. Any exception in the Try block, whether from the connection, the dialog
    ''' or PlayPKMNCC, falls back to OfflineMode, and so does any setting value other than 1.
    ''' </summary>
    Private Sub SinglePlayer()
        If My.Settings.updates = 1 Then
            Try
                ' Repeats the timer's condition, so the check runs only with a full bar.
                If ProgressBar1.Value = 100 Then
                    Dim request As HttpWebRequest = HttpWebRequest.Create(zipver)
                    Dim response As HttpWebResponse = request.GetResponse()
                    Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                    ' Makes sure pkmnccgv.txt exists as an empty file; Dispose closes the handle
                    ' that File.Create returns so the file is not left open.
                    If IO.File.Exists("pkmnccgv.txt") = False Then
                        File.Create("pkmnccgv.txt").Dispose()
                    End If
                    Dim newestversion As String
                    newestversion = sr.ReadToEnd()
                    sr.Close()
                    Dim currentversion As String = My.Settings.BuildVersion

                    ' Compares the whole response body, case-sensitively: a body of "1.2" followed
                    ' by a newline does not equal a saved "1.2" and counts as a mismatch.
                    If String.Compare(newestversion, currentversion) = 0 Then
                        PlayPKMNCC()
                    Else
                        UpdaterPromptGame.ShowDialog()
                    End If
                End If
            Catch
                OfflineMode()
            End Try
        Else
            OfflineMode()
        End If
    End Sub
    ''' <summary>
    ''' Same version check as SinglePlayer, but a match leads to CheckNetplay, and with updates off
    ''' CheckNetplay runs with no check at all. Errors here show a critical message instead of going
    ''' offline and then show the form again.
    ''' </summary>
    Private Sub OnlineMultiplayer()
        If My.Settings.updates = 1 Then
            Try
                If ProgressBar1.Value = 100 Then
                    Dim request As HttpWebRequest = HttpWebRequest.Create(zipver)
                    Dim response As HttpWebResponse = request.GetResponse()
                    Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                    If IO.File.Exists("pkmnccgv.txt") = False Then
                        File.Create("pkmnccgv.txt").Dispose()
                    End If
                    Dim newestversion As String
                    newestversion = sr.ReadToEnd()
                    sr.Close()
                    Dim currentversion As String = My.Settings.BuildVersion
                    If String.Compare(newestversion, currentversion) = 0 Then
                        CheckNetplay()
                    Else
                        UpdaterPromptGame.ShowDialog()
                    End If
                End If
            Catch
                If MsgBox("There was a catastrophic error while loading the netplay client or the launcher could not connect To the MiriRix Productions Game Services. Check that your game files exist or are not modified or corrupted. If your game files exist, are not modified or corrupted, please check your Internet connection and/or proxy settings.", MsgBoxStyle.Critical, "Game Load Error") = MsgBoxResult.Ok Then
                    Me.Show()
                End If
            End Try
        Else
            CheckNetplay()
        End If

    End Sub
    ''' <summary>
    ''' The button does not launch the game itself; it starts the countdown timer, which launches
    ''' once the bar is full.
    ''' </summary>
    Private Sub PlayButton_Click(sender As Object, e As EventArgs) Handles PlayButton.Click
        Timer1.Start()
    End Sub
    Private Sub OnlineButton_Click(sender As Object, e As EventArgs) Handles OnlineButton.Click
        Timer2.Start()
    End Sub
#End Region
#Region "Buttons"
    Private Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click
        SettingsPanel.Show()
    End Sub
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
    Private Sub MinimiseButton_Click(sender As Object, e As EventArgs) Handles MinimiseButton.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the About window closes, so the menu is hidden only afterwards.
    ''' </summary>
    Private Sub AboutLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AboutLink.LinkClicked
        About.ShowDialog()
        MainMenu.Hide()
    End Sub
    Private Sub UpdateLogLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles UpdateLogLink.LinkClicked
        WhatsNew.ShowDialog()
        MainMenu.Hide()
    End Sub
    ''' <summary>
    ''' Opens the address with the shell's default handler for web links.
    ''' </summary>
    Private Sub DiscordButton_Click(sender As Object, e As EventArgs) Handles DiscordButton.Click
        Process.Start("https://discord.gg/invite-code")
    End Sub
    Private Sub WikiButton_Click(sender As Object, e As EventArgs) Handles WikiButton.Click
        Process.Start("https://wiki.gbl.gg/w/Pokemon:_Close_Combat")
    End Sub
    Private Sub HistoricButton_Click(sender As Object, e As EventArgs) Handles HistoricButton.Click
        Process.Start("https://wiki.gbl.gg/w/Pokemon:_Close_Combat/Links#Past_Version_Downloads")
    End Sub
    Private Sub AntiMicroButton_Click(sender As Object, e As EventArgs) Handles AntiMicroButton.Click
        AntiMicro()
    End Sub
#End Region
#Region "Events etc"
    ''' <summary>
    ''' Fades the window before it closes: opacity steps through 0.9, 0.7, 0.5, 0.3 and 0.1 with a
    ''' 50 ms sleep between steps, about 250 ms in all on the UI thread. Refresh repaints each step
    ''' because the sleeping thread would not otherwise process paint messages.
    ''' </summary>
    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim fade As Integer = 90

        Do

            Me.Opacity = fade / 100
            Me.Refresh()
            Thread.Sleep(50)
            fade -= 20
        Loop While (fade >= 10)
        ' Clears the ddraw setting on each close that raises FormClosing.
        My.Settings.ddraw = ""
    End Sub
    Private Sub Main_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        MainMenu.Hide()
        'this is to ensure that the menu is always hidden when clicking on the form
    End Sub
#End Region

#Region "Updater"
    ''' <summary>
    ''' Runs on the worker thread, so every control access goes through Invoke to the UI thread,
    ''' while MsgBox is called directly from this thread.
    ''' </summary>
    Private Sub Updater_DoWork(sender As Object, e As DoWorkEventArgs) Handles Updater.DoWork
        'The code here is to download the launcher update.
        Try
            Invoke(Sub() TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle))
            Invoke(Sub() CloseButton.Enabled = False)
            Invoke(Sub() PlayButton.Enabled = False)
            Invoke(Sub() OnlineButton.Enabled = False)
            Invoke(Sub() Label1.Visible = True)
            Invoke(Sub() Label1.Text = "Waiting...")
            Dim zipLocal As String
            zipLocal = "update.exe"
            Dim HttpWRes As HttpWebResponse
            Try
                ' A failed connection to setup ends the work here. e.Cancel = True makes
                ' RunWorkerCompleted see Cancelled and restore the buttons instead of running the
                ' installer.
                HttpWRes = CType(WebRequest.Create(setup), HttpWebRequest).GetResponse()
            Catch ex As Exception
                MsgBox("Could not connect to the MiriRix Productions game services. Please check your Internet connection and/or proxy settings.", MsgBoxStyle.Critical, "Connection Error")
                e.Cancel = True
                Return
            End Try
            ' ContentLength is the size the server declares, and it is the divisor for the
            ' percentage.
            Dim iFileSize As Long = HttpWRes.ContentLength
            Using fs As New FileStream(zipLocal, FileMode.Create)

                Dim dataBuffer As Byte()
                Dim bytesRead As Integer
                Dim totalBytesRead As Long = 0
                Dim speedWatch As New Stopwatch()
                Dim timeCount As Integer = 0
                ' Reads up to 4096 bytes per pass until Read returns 0 at the end of the stream;
                ' the stopwatch times only the read and write of each pass.
                Do
                    speedWatch.Start()

                    dataBuffer = New Byte(4095) {}
                    bytesRead = HttpWRes.GetResponseStream().Read(dataBuffer, 0, dataBuffer.Length)

                    totalBytesRead += bytesRead
                    ' Worked example: after five chunks, 20480 bytes of a 1048576-byte file gives
                    ' 1.953125, which CLng rounds to 2.
                    Dim iPercent As Long = CLng((totalBytesRead * 100) / iFileSize)

                    If bytesRead = 0 Then
                        Exit Do
                    End If

                    fs.Write(dataBuffer, 0, bytesRead)
                    speedWatch.Stop()
                    timeCount += 1

                    ' Progress is pushed once every five chunks, about 20 KB, to limit
                    ' cross-thread calls; the label shows the percentage and the total size in MB,
                    ' rounded to two places.
                    If timeCount >= 5 Then
                        Dim dlSpeed As String
                        dlSpeed = "" & Math.Round(((20 * 1024) / (speedWatch.ElapsedMilliseconds / 1000)) / 1024 / 1024, 2) & " MB/s"
                        Dim fileSize As String
                        fileSize = "" & Math.Round(iFileSize / 1024 / 1024, 2) & " MB"
                        Invoke(Sub() Label1.Text = "Downloading update... " & iPercent & "% of " & fileSize)
                        Updater.ReportProgress(iPercent)
                        Invoke(Sub() Label1.Refresh())
                        speedWatch.Reset()
                        timeCount = 0
                    End If
                Loop While True
                HttpWRes.GetResponseStream().Close()
            End Using
            ' The file is complete and closed by the end of the Using block; the installer itself
            ' is started by RunWorkerCompleted.
            Invoke(Sub() Label1.Text = "Waiting for installer...")
            Invoke(Sub() Label1.Refresh())
        Catch
            MsgBox("Could not connect to the MiriRix Productions game services. Please check your Internet connection and/or proxy settings.", MsgBoxStyle.Critical, "Connection Error")
            e.Cancel = True
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork returns. On success it records the version through
    ''' CheckWriteVersion, starts the downloaded installer, resets the progress display and closes
    ''' the launcher, which also runs the fade in Main_FormClosing. A failure to start update.exe is
    ''' reported, but the form still closes.
    ''' </summary>
    Private Sub Updater_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles Updater.RunWorkerCompleted
        If e.Cancelled Then
            ' The download failed and DoWork said so: the launcher stays open, as before the update.
            Label1.Visible = False
            CloseButton.Enabled = True
            PlayButton.Enabled = True
            OnlineButton.Enabled = True
            Return
        End If
        CheckWriteVersion()
        Try
            Process.Start("update.exe")
        Catch
            MsgBox("Unable to start the update executable, make sure that the update downloaded properly or any anti-virus hasn't deleted the file.", MsgBoxStyle.Critical, "Update Process Error")
        End Try
        ProgressBar1.Value = 0
        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle)
        Label1.Visible = False
        Me.Close()
    End Sub


    ''' <summary>
    ''' Receives the percentages from ReportProgress on the UI thread, where the progress bar and
    ''' taskbar can be updated directly.
    ''' </summary>
    Private Sub Updater_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles Updater.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle)
    End Sub
#End Region
    
#Region "Build Downloader"
    ''' <summary>
    ''' Uses the same streaming loop as Updater_DoWork, writing UpdateServer plus pkmncc.zip to
    ''' update.zip and then unpacking it. Here both failure paths re-enable the buttons themselves
    ''' as well as cancelling.
    ''' </summary>
    Private Sub BuildDownloader_DoWork(sender As Object, e As DoWorkEventArgs) Handles BuildDownloader.DoWork
        Invoke(Sub() Label1.Visible = True)
        Invoke(Sub() Label1.Text = "Waiting...")
        Try
            Invoke(Sub() TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle))
            Invoke(Sub() CloseButton.Enabled = False)
            Invoke(Sub() PlayButton.Enabled = False)
            Invoke(Sub() OnlineButton.Enabled = False)
            Dim zipLocal As String
            zipLocal = "update.zip"
            Dim HttpWRes As HttpWebResponse
            Try
                HttpWRes = CType(WebRequest.Create(My.Settings.UpdateServer & "pkmncc.zip"), HttpWebRequest).GetResponse()
            Catch ex As Exception
                MsgBox("Could not connect to the MiriRix Productions game services. Please check your Internet connection and/or proxy settings.", MsgBoxStyle.Critical, "Connection Error")
                Invoke(Sub() Label1.Visible = False)
                Invoke(Sub() CloseButton.Enabled = True)
                Invoke(Sub() PlayButton.Enabled = True)
                Invoke(Sub() OnlineButton.Enabled = True)
                e.Cancel = True
                Return
            End Try
            Dim iFileSize As Long = HttpWRes.ContentLength
            Using fs As New FileStream(zipLocal, FileMode.Create)

                Dim dataBuffer As Byte()
                Dim bytesRead As Integer
                Dim totalBytesRead As Long = 0
                Dim speedWatch As New Stopwatch()
                Dim timeCount As Integer = 0
                ' Set once before the loop; after five chunks the in-loop text replaces it with
                ' the percentage.
                Invoke(Sub() Label1.Text = "Downloading game update...")
                Do
                    speedWatch.Start()

                    dataBuffer = New Byte(4095) {}
                    bytesRead = HttpWRes.GetResponseStream().Read(dataBuffer, 0, dataBuffer.Length)

                    totalBytesRead += bytesRead
                    Dim iPercent As Long = CLng((totalBytesRead * 100) / iFileSize)

                    If bytesRead = 0 Then
                        Exit Do
                    End If

                    fs.Write(dataBuffer, 0, bytesRead)
                    speedWatch.Stop()
                    timeCount += 1

                    If timeCount >= 5 Then
                        Dim dlSpeed As String
                        dlSpeed = "" & Math.Round(((20 * 1024) / (speedWatch.ElapsedMilliseconds / 1000)) / 1024 / 1024, 2) & " MB/s"
                        Dim fileSize As String
                        fileSize = "" & Math.Round(iFileSize / 1024 / 1024, 2) & " MB"
                        Invoke(Sub() Label1.Text = "Downloading update... " & iPercent & "% of " & fileSize)
                        BuildDownloader.ReportProgress(iPercent)
                        Invoke(Sub() Label1.Refresh())
                        speedWatch.Reset()
                        timeCount = 0
                    End If
                Loop While True
                HttpWRes.GetResponseStream().Close()
            End Using
            Invoke(Sub() Label1.Text = "Installing game update...")
            Invoke(Sub() Label1.Refresh())

            'unzip

            Dim zipPath As String = "update.zip"
            Dim path As String = Application.StartupPath
            ' Extracts every entry into the startup folder and overwrites existing files without
            ' prompting, so any game file present in the zip is replaced. update.zip stays on disk
            ' until the next load deletes it.
            Using zip As ZipFile = ZipFile.Read(zipPath)
                Dim entry As ZipEntry
                For Each entry In zip
                    entry.Extract(path, ExtractExistingFileAction.OverwriteSilently)
                Next
            End Using
        Catch
            ' Any error after the connection lands here, including a broken download or an
            ' unreadable archive.
            MsgBox("Connection to the MiriRix Productions Game Services was lost. Please check your Internet connection and/or proxy settings.", MsgBoxStyle.Critical, "Connection Error")
            Invoke(Sub() Label1.Visible = False)
            Invoke(Sub() CloseButton.Enabled = True)
            Invoke(Sub() PlayButton.Enabled = True)
            Invoke(Sub() OnlineButton.Enabled = True)
            e.Cancel = True
        End Try

    End Sub

    Private Sub BuildDownloader_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BuildDownloader.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle)
    End Sub

    ''' <summary>
    ''' Always restores the controls and clears the progress, then stops if DoWork cancelled;
    ''' otherwise it records the version and launches the game.
    ''' </summary>
    Private Sub BuildDownloader_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BuildDownloader.RunWorkerCompleted
        Label1.Visible = False
        CloseButton.Enabled = True
        PlayButton.Enabled = True
        OnlineButton.Enabled = True
        ProgressBar1.Value = 0
        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, ProgressBar1.Maximum, Me.Handle)
        If e.Cancelled Then Return
        CheckWriteVersion()
        PlayPKMNCC()
    End Sub
#End Region
#Region "System Tray"
    Private Sub PlayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayToolStripMenuItem.Click
        ' Tray menu entries reuse the same countdown timers as the window's buttons.
        Timer1.Start()
    End Sub
    Private Sub NetplayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetplayToolStripMenuItem.Click
        Timer2.Start()
    End Sub
    Private Sub SettingsPanelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsPanelToolStripMenuItem.Click
        SettingsPanel.Show()
    End Sub
    ''' <summary>
    ''' End terminates the process at once, so the fade and ddraw reset in Main_FormClosing do not
    ''' run.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
#End Region
#Region "Show/Hide Stuff"

    Private Sub LauncherImage_Click(sender As Object, e As EventArgs) Handles LauncherImage.Click
        MainMenu.Hide()
    End Sub

    Private Sub SettingsLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SettingsLink.LinkClicked
        SettingsPanel.Show()
        MainMenu.Hide()
    End Sub
    ''' <summary>
    ''' Restores a window hidden by Main_Resize; the tray icon stays visible afterwards.
    ''' </summary>
    Private Sub SysTrayIcon_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles SysTrayIcon.MouseDoubleClick
        Try
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            SysTrayIcon.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With Minimising set to 1, minimising hides the window and leaves only the tray icon, whose
    ''' double-click restores it. With the setting at 0, a forced garbage collection runs on every
    ''' resize.
    ''' </summary>
    Private Sub Main_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If My.Settings.Minimising = 1 Then
            If Me.WindowState = FormWindowState.Minimized Then
                Me.Visible = False
                SysTrayIcon.Visible = True
                SysTrayIcon.ShowBalloonTip(1, "Pokémon: Close Combat Launcher - Notification", "Pokémon: Close Combat Launcher is now running in the background.", ToolTipIcon.Info)
                GC.Collect()
            End If
        ElseIf My.Settings.Minimising = 0 Then
            GC.Collect()
        End If
    End Sub
    ''' <summary>
    ''' Toggles the menu; BringToFront keeps it above the controls reparented onto the background
    ''' image.
    ''' </summary>
    Private Sub MenuButton_Click(sender As Object, e As EventArgs) Handles MenuButton.Click
        If MainMenu.Visible = False Then
            MainMenu.Show()
            MainMenu.BringToFront()
        Else
            MainMenu.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Like clicks on the form and on the background image, a click here dismisses the menu.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        MainMenu.Hide()
    End Sub
#End Region
End Class
