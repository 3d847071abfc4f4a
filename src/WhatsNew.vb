''' <summary>
''' A dialog whose only behaviour is closing on its Close button.
''' </summary>
Public Class WhatsNew
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
