Imports System.Collections.Concurrent
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Ionic.Zip

' Runs the launcher's forms on one thread of their own, in the launcher's folder (under dotnet test,
' the test host's folder), against an update server on 127.0.0.1 that serves the stand-in game;
' user settings go to a folder of the tests' own.
Friend Module Harness
    Private ReadOnly UserData As String = KeepSettingsAside()
    Private ReadOnly Jobs As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = StartUiThread()
    Friend ReadOnly ServerFolder As String = Path.Combine(Path.GetTempPath(), "pkmncc-tests-server")
    Friend ReadOnly ServerUrl As String = StartServer()
    ' An address on this machine where nothing listens.
    Friend Const DeadServer As String = "http://127.0.0.1:1/"

    Private Function KeepSettingsAside() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "pkmncc-tests-settings")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", folder)
        Return folder
    End Function

    Private Function StartUiThread() As Thread
        Dim ui As New Thread(Sub()
                                 SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                 For Each job In Jobs.GetConsumingEnumerable()
                                     job()
                                 Next
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Return ui
    End Function

    Private Function StartServer() As String
        Dim probe As New TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Directory.CreateDirectory(ServerFolder)
        Call New UpdateServer.FileServer(ServerFolder, port).Start()
        Return "http://127.0.0.1:" & port & "/"
    End Function

    Friend ReadOnly Property Settings As Global.PKMNCC.My.MySettings
        Get
            Return Global.PKMNCC.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As Global.PKMNCC.My.MyProject.MyForms
        Get
            Return Global.PKMNCC.My.MyProject.Forms
        End Get
    End Property

    ' Runs one test's body on the launcher's thread, from a clean folder and default settings, with
    ' the update server offering version "2.0" of the game.
    Friend Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Jobs.Add(Sub()
                         Try
                             Reset()
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             For Each form In Application.OpenForms.Cast(Of Form).ToList()
                                 form.Dispose()
                             Next
                             Clean()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    Private Sub Reset()
        Clean()
        Settings.Reset()
        Settings.Item("UpdateServer") = ServerUrl
        File.WriteAllText(Path.Combine(ServerFolder, "pkmnccgv.txt"), "2.0")
        File.Copy(StandIn, Path.Combine(ServerFolder, "setup.exe"), True)
        Using zip As New ZipFile()
            zip.AddFile(StandIn, "").FileName = "pkmncc.exe"
            zip.Save(Path.Combine(ServerFolder, "pkmncc.zip"))
        End Using
    End Sub

    ' Removes what a test and the launcher leave in the launcher's folder.
    Private Sub Clean()
        Environment.CurrentDirectory = Application.StartupPath
        For Each name In {"pkmncc.exe", "LilithPort.exe", "update.exe", "update.zip", "game.ini", "pkmnccgv.txt", "standin.log"}
            File.Delete(name)
        Next
        If Directory.Exists("antimicrox") Then Directory.Delete("antimicrox", True)
    End Sub

    Private ReadOnly Property StandIn As String
        Get
            Return Path.Combine(Path.GetDirectoryName(GetType(Dialogs).Assembly.Location), "StandIn.exe")
        End Get
    End Property

    ' Puts the stand-in program in the launcher's folder under the given name.
    Friend Sub Install(name As String)
        Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(name)))
        File.Copy(StandIn, name, True)
    End Sub

    ' The names the stand-ins in the launcher's folder (or a folder in it) were started as.
    Friend Function Started(Optional subfolder As String = "") As String()
        Dim log As String = Path.Combine(subfolder, "standin.log")
        If Not File.Exists(log) Then Return {}
        Return File.ReadAllLines(log).Select(Function(line) line.Split(vbTab(0))(0)).ToArray()
    End Function

    ' Pumps the launcher's messages until the condition holds, for 30 seconds at most.
    Friend Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > 30
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ' Shows Main as the program does at its start.
    Friend Function OpenMain() As Main
        Dim launcher As Main = Forms.Main
        launcher.Show()
        Application.DoEvents()
        Return launcher
    End Function

    ' Types a file's path into an open or save dialog's name box and presses its Open or Save button.
    Friend Sub ChooseFile(dialog As Form, fileName As String)
        dialog.Controls.OfType(Of ComboBox).Single(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        dialog.AcceptButton.PerformClick()
    End Sub

    Friend Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub
End Module

' Answers each modal dialog shown while it lives and keeps their titles: a message box gets the
' given answer; any other dialog is handed to the given action, then closed.
Friend Class Dialogs
    Implements IDisposable
    Friend ReadOnly Titles As New List(Of String)
    Private ReadOnly _timer As New Windows.Forms.Timer With {.Interval = 50}

    Friend Sub New(Optional answer As DialogResult = DialogResult.OK, Optional other As Action(Of Form) = Nothing)
        AddHandler _timer.Tick, Sub()
                                    For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                                        Titles.Add(dialog.Text)
                                        If dialog.GetType().Name = "MessageBoxForm" Then
                                            dialog.DialogResult = answer
                                        Else
                                            other?.Invoke(dialog)
                                            dialog.Close()
                                        End If
                                    Next
                                End Sub
        _timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
