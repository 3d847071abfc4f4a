Imports System.IO
Imports System.Net
Module Launcher
    ' The text file on the update server that holds the newest game version.
    Public ReadOnly Property zipver As String
        Get
            ' UpdateServer is joined by plain concatenation, so it has to end with a slash, as the
            ' tests' server address does.
            Return My.Settings.UpdateServer & "pkmnccgv.txt"
        End Get
    End Property

    ' The launcher's update installer on the update server.
    Public ReadOnly Property setup As String
        Get
            Return My.Settings.UpdateServer & "setup.exe"
        End Get
    End Property

    Public Sub PlayPKMNCC()
        ' The name is relative, so it resolves against the current folder; if the start throws,
        ' this message is shown instead.
        RunBesideLauncher("pkmncc.exe", "The game could not be started. Check that your game files exist, or use Force Game Reinstall in the settings to download them again.", "Game Load Error")
    End Sub

    Public Sub OfflineMode()
        ' Only the executable's presence is checked; its version is not compared here.
        If File.Exists("pkmncc.exe") Then
            PlayPKMNCC()
        Else
            MsgBox("The game files are missing. Turn on updates in the settings and check your Internet connection so that the launcher can download them.", MsgBoxStyle.Critical, "Game Load Error")
        End If
    End Sub

    Public Sub CheckNetplay()
        RunBesideLauncher("LilithPort.exe", "The netplay client could not be started. Check that LilithPort.exe exists in the launcher's folder.", "Netplay Load Error")
    End Sub

    Public Sub CheckWriteVersion()
        Try
            ' A failure to connect or an HTTP error status throws into the empty Catch, so neither
            ' the file nor the setting changes.
            Dim request As HttpWebRequest = HttpWebRequest.Create(zipver)
            Dim response As HttpWebResponse = request.GetResponse()
            Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
            Dim newestversion As String = sr.ReadToEnd()
            sr.Close()
            ' The reply is stored as received in two places; e.g. a server text of 2.0 makes both
            ' pkmnccgv.txt and BuildVersion read 2.0.
            File.WriteAllText("pkmnccgv.txt", newestversion)
            My.Settings.BuildVersion = newestversion
            My.Settings.Save()
        Catch
            ' The server could not be reached: the installed version stays as it was.
        End Try
    End Sub

    Public Sub AntiMicro()
        Try
            Process.Start(Path.Combine("antimicrox", "antimicrox.exe"))
        Catch
            MsgBox("AntiMicroX could not be started. Check that it exists in the antimicrox folder beside the launcher.", MsgBoxStyle.Critical, "AntiMicroX Load Error")
        End Try
    End Sub

    ' Starts a program from the launcher's folder, then hides the launcher until the program exits
    ' (LauncherReappear = 1) or closes it (0).
    Private Sub RunBesideLauncher(fileName As String, errorMessage As String, title As String)
        Dim program As Process
        Try
            ' A missing file makes Process.Start throw; the launcher then stays as it is and only
            ' the message box appears.
            program = Process.Start(fileName)
        Catch
            MsgBox(errorMessage, MsgBoxStyle.Critical, title)
            Return
        End Try
        Dim launcher As Main = Main
        If My.Settings.LauncherReappear = 0 Then
            launcher.Close()
        Else
            launcher.Hide()
            ' Exited fires off the form's thread, so SynchronizingObject marshals the handler back
            ' to it; events are enabled only after the handler is attached.
            program.SynchronizingObject = launcher
            AddHandler program.Exited, Sub() launcher.Show()
            program.EnableRaisingEvents = True
        End If
    End Sub
End Module
