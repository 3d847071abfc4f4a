Public Class UpdaterPromptGame
    Private Sub UpdateButton_Click(sender As Object, e As EventArgs) Handles UpdateButton.Click
        ' Download and install the game update, then play.
        Main.BuildDownloader.RunWorkerAsync()
        Me.Close()
    End Sub

    Private Sub LaterButton_Click(sender As Object, e As EventArgs) Handles LaterButton.Click
        Me.Close()
    End Sub
End Class
