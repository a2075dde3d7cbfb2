''' <summary>
''' Its only code closes this window when OK is clicked.
''' </summary>
Public Class AboutMKWS

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
