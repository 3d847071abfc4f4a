' Stand-in for the programs the launcher starts (the game pkmncc.exe, the netplay client
' LilithPort.exe, AntiMicroX and the launcher's update installer), which these machines lack.
' Built once and copied under each of those names: it appends its own file name, its arguments and
' its working folder to standin.log beside it, stays running a few seconds, then exits.
Imports System.IO
Imports System.Threading

Module StandIn
    Sub Main(args As String())
        Dim exePath As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim logPath As String = Path.Combine(Path.GetDirectoryName(exePath), "standin.log")
        File.AppendAllText(logPath, Path.GetFileName(exePath) & vbTab & String.Join(" ", args) & vbTab & Environment.CurrentDirectory & Environment.NewLine)
        Thread.Sleep(3000)
    End Sub
End Module
