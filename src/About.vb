''' <summary>
''' Fills the About dialog's labels from the assembly's product information and the stored game
''' build version, and closes when OK is clicked.
''' </summary>
Public Class About
    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProductLabel.Text = My.Application.Info.ProductName
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString
        CompanyLabel.Text = My.Application.Info.CompanyName
        CopyrightLabel.Text = My.Application.Info.Copyright
        ' An empty BuildVersion is shown as not installed instead of as a blank version.
        If My.Settings.BuildVersion = "" Then
            GameVersionLabel.Text = "Game version: not installed"
        Else
            GameVersionLabel.Text = "Game version: " & My.Settings.BuildVersion
        End If
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
