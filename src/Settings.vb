''' <summary>
''' Shows the four settings and writes them back. Form1 and Convertor poll them on every timer
''' tick, and Form1 reads IStyleFit when it loads.
''' </summary>
Public Class Settings

    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IStyleFitCheckBox.Checked = My.Settings.IStyleFit
        CIStyleFitCheckBox.Checked = My.Settings.CIStyleFit
        StatusCheckBox.Checked = My.Settings.Status
        UpdaterCheckBox.Checked = My.Settings.Updater
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        My.Settings.IStyleFit = IStyleFitCheckBox.Checked
        My.Settings.CIStyleFit = CIStyleFitCheckBox.Checked
        My.Settings.Status = StatusCheckBox.Checked
        My.Settings.Updater = UpdaterCheckBox.Checked
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
