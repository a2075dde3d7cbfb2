''' <summary>Tools > Settings writes My.Settings, and the windows' timers apply it.</summary>
Public Class SettingsTests
    Inherits UiTest

    <Fact>
    Public Sub Settings_SavedValuesAreAppliedAndKept()
        ' The Convertor is opened before Settings so its timer is already polling when the new
        ' values are saved.
        Dim main As New AlviTec.Form1()
        main.Show()
        main.ChooseFromAndToToolStripMenuItem.PerformClick()
        Dim conv = OpenForm(Of AlviTec.Convertor)()
        Try
            main.SettingsToolStripMenuItem.PerformClick()
            Dim win = OpenForm(Of AlviTec.Settings)()
            Dim boxes = {win.IStyleFitCheckBox, win.CIStyleFitCheckBox, win.StatusCheckBox, win.UpdaterCheckBox}
            ' Expects the stored defaults False, False, True, True, which the Finally block puts
            ' back after every run.
            Assert.Equal({False, False, True, True}, boxes.Select(Function(b) b.Checked))
            For Each box In boxes
                box.Checked = Not box.Checked
            Next
            win.SaveButton.PerformClick()

            ' Save must also close the window.
            Assert.True(win.IsDisposed)
            ' Form1 applies settings on timer ticks, not at once: Status off hides the status
            ' strip and Updater off hides that menu item.
            Assert.True(Pump(Function() Not main.StatusStrip1.Visible AndAlso Not main.Updater.Visible))
            Assert.True(Pump(Function() conv.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage))
            ' A new Form1 reads IStyleFit as it loads, so it must start stretched.
            Dim restarted As New AlviTec.Form1()
            restarted.Show()
            Assert.Equal(PictureBoxSizeMode.StretchImage, restarted.PictureBox1.SizeMode)
            ' Reload rereads the stored values, proving Save wrote them rather than only changing
            ' memory.
            AlviTec.My.Settings.Reload()
            Assert.Equal({True, True, False, False}, {AlviTec.My.Settings.IStyleFit, AlviTec.My.Settings.CIStyleFit, AlviTec.My.Settings.Status, AlviTec.My.Settings.Updater})
        Finally
            AlviTec.My.Settings.IStyleFit = False
            AlviTec.My.Settings.CIStyleFit = False
            AlviTec.My.Settings.Status = True
            AlviTec.My.Settings.Updater = True
            AlviTec.My.Settings.Save()
        End Try
    End Sub
End Class
