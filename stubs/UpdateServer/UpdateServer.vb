' Stand-in for the launcher's update server (the maker's game services, which cannot be had here):
' serves the files of one folder over HTTP on 127.0.0.1, 404 for a file it lacks.
' Usage: UpdateServer.exe FOLDER PORT
Imports System.IO
Imports System.Net

Public Class FileServer
    Private ReadOnly _folder As String
    Private ReadOnly _listener As New HttpListener()

    Public Sub New(folder As String, port As Integer)
        _folder = folder
        _listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        _listener.Start()
        _listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    Private Sub Serve(result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = _listener.EndGetContext(result)
            _listener.BeginGetContext(AddressOf Serve, Nothing)
        Catch ex As ObjectDisposedException
            Return
        Catch ex As HttpListenerException
            Return
        End Try
        Dim filePath As String = Path.Combine(_folder, Uri.UnescapeDataString(context.Request.Url.AbsolutePath.TrimStart("/"c)))
        Using response As HttpListenerResponse = context.Response
            If File.Exists(filePath) Then
                Dim data As Byte() = File.ReadAllBytes(filePath)
                response.ContentLength64 = data.Length
                response.OutputStream.Write(data, 0, data.Length)
            Else
                response.StatusCode = 404
            End If
        End Using
    End Sub
End Class

Module Program
    Sub Main(args As String())
        Dim server As New FileServer(args(0), Integer.Parse(args(1)))
        server.Start()
        Console.WriteLine("Serving " & args(0) & " on http://127.0.0.1:" & args(1) & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
