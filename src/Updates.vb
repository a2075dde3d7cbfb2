''' <summary>
''' No update source is named anywhere, so this only shows the version installed.
''' </summary>
Public Class Updates

    Private Sub Updates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "Version Installed : " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
