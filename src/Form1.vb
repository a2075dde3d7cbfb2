' Handles the main window of an image viewer. It opens a picture into PictureBox1, saves it in one
' of several encodings, switches between centred and stretched display, and opens the converter,
' settings, help, about and update windows. ImageLabel's text is the shared state: Load and the
' Blank item set it to "No Image", and a successful open replaces it with file details. Timer1
' polls that text to enable or disable both Save As items. The same timer polls My.Settings to
' show or hide the status strip and the Updater control.
Imports System.IO
Imports System.Drawing.Imaging
Public Class Form1
    ''' <summary>
    ''' Sets the initial label so the timer starts with saving disabled. The display mode is then
    ''' taken from the saved IStyleFit flag, using the same two modes as the Shrink and Unshrink
    ''' menu items.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ImageLabel.Text = "No Image"
        If My.Settings.IStyleFit = False Then
            PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
        Else
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        End If
    End Sub

    ''' <summary>
    ''' Like every save handler below, this shows any exception from the dialog or from
    ''' Image.Save in a message box, so a failed write is not taken for a saved file.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' The dialog is created outside the Try, so only ShowDialog and Save can reach the Catch.
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            ' Only one filter entry exists, so FilterIndex is 1 after OK. A .mkws file therefore
            ' gets JPEG-encoded bytes under that extension.
            sfd.Filter = "Imakwees Image (*.mkws)|*.mkws"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    ' If PictureBox1 has no image, this call throws, and the message box below
                    ' reports it instead of nothing happening.
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Jpeg)
                End If
                If sfd.FilterIndex = 2 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Icon)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the current picture with the GDI+ BMP encoder to the chosen path. The flow matches
    ''' the other single-format save items: dialog, OK check, index check, Save.
    ''' </summary>
    Private Sub BMPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BMPToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Bitmap Image (*.bmp)|*.bmp"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' With one filter in the list, FilterIndex is 1 whenever OK is returned, so this
                ' test passes on every confirmed save.
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Bmp)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub JPGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JPGToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try

            sfd.Title = "Save Image"
            ' Both extensions share one filter entry, so choosing either still yields index 1 and
            ' the same JPEG encoder.
            sfd.Filter = "Joint Photographic Experts Group Image (*.jpeg . *.jpg)|*.jpeg;*.jpg"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Jpeg)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A .painetta file gets the same GIF encoding as the GIF item below, differing only in the
    ''' extension offered by the dialog.
    ''' </summary>
    Private Sub PainettaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PainettaToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Painetta Image (*.painetta)|*.painetta"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    ' The GIF encoder reduces the image to a palette, so colours in a full-colour
                    ' picture may change in the saved file.
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Gif)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GIFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GIFToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Graphics Interchange Format Image (*.gif)|*.gif"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Gif)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Image.Save hands ImageFormat.Emf to GDI+, which picks the encoder. The resulting file layout
    ''' is whatever GDI+ produces for that format, not something this handler controls.
    ''' </summary>
    Private Sub EMFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EMFToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Enhanced Metafile Image (*.emf)|*.emf"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Emf)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WMFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WMFToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Windows Metafile Image (*.wmf)|*.wmf"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Wmf)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The Windows Icon filter sends the image through ImageFormat.Icon, as the .mkws handler's
    ''' second branch would.
    ''' </summary>
    Private Sub ICOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ICOToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Windows Icon (*.ico)|*.ico"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Icon)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TIFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TIFFToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Tagged Image File Format Image (*.tiff)|*.tiff"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Tiff)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a file chosen from the combined filter and shows its name, path and pixel size in
    ''' ImageLabel. That new label text makes the timer enable the Save As items.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim ofd As New OpenFileDialog
        Try

            ofd.Title = "Open Image"
            ' Entry 1 groups every extension and is the default. The remaining entries only narrow
            ' which files the dialog lists, and FilterIndex is not read afterwards.
            ofd.Filter = "All Supported Formats(*.mkws,*.bmp,*.jpg.*.jpeg,*.painetta,*.gif,*.emf,*.wmf,*.tiff,*.png)|*.mkws;*.bmp;*.jpg;*.jpeg;*.painetta;*.gif;*.emf;*.wmf;*.tiff;*.png|Imakwees Image (*.mkws)|*.mkws|Bitmap Image (*.bmp)|*.bmp|Joint Photographic Experts Group Image (*.jpeg,*.jpg)|*.jpeg;*.jpg|Painetta Image (*.painetta)|*.painetta|Graphics Interchange Format Image (*.gif)|*.gif|Enhanced Metafile Image (*.emf)|*.emf|Windows Metafile Image (*.wmf)|*.wmf|Tagged Image File Format Image (*.tiff)|*.tiff|Portable Network Graphics (*.png)|*.png"
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Only the path is set here, and the PictureBox loads it at once (WaitOnLoad),
                ' so the label below reads the new size. A file that fails to decode throws,
                ' the Catch swallows it, and the previous picture and label stay.
                PictureBox1.ImageLocation = ofd.FileName
                ' For a 640 by 480 file the label ends with "Image Width : 640 Pixels | Image
                ' Height : 480 Pixels". SafeFileName gives just the name, while FileName gives the
                ' full path.
                ImageLabel.Text = "Image : " & ofd.SafeFileName & " | Image Location : " & ofd.FileName & " | Image Width : " & PictureBox1.Image.Size.Width.ToString & " Pixels | Image Height : " & PictureBox1.Image.Size.Height.ToString & " Pixels"
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Puts the bundled imakwees resource in the box but restores the "No Image" text. The timer
    ''' therefore disables Save As even though a picture is still displayed.
    ''' </summary>
    Private Sub BlankToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlankToolStripMenuItem.Click
        PictureBox1.Image = My.Resources.imakwees
        ImageLabel.Text = "No Image"
    End Sub

    ''' <summary>
    ''' A second menu entry with the same open logic as the first. Changes to the filter or label
    ''' format need to be made in both handlers to keep them consistent.
    ''' </summary>
    Private Sub OpenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem1.Click
        Dim ofd As New OpenFileDialog
        Try

            ofd.Title = "Open Image"
            ofd.Filter = "All Supported Formats(*.mkws,*.bmp,*.jpg.*.jpeg,*.painetta,*.gif,*.emf,*.wmf,*.tiff,*.png)|*.mkws;*.bmp;*.jpg;*.jpeg;*.painetta;*.gif;*.emf;*.wmf;*.tiff;*.png|Imakwees Image (*.mkws)|*.mkws|Bitmap Image (*.bmp)|*.bmp|Joint Photographic Experts Group Image (*.jpeg,*.jpg)|*.jpeg;*.jpg|Painetta Image (*.painetta)|*.painetta|Graphics Interchange Format Image (*.gif)|*.gif|Enhanced Metafile Image (*.emf)|*.emf|Windows Metafile Image (*.wmf)|*.wmf|Tagged Image File Format Image (*.tiff)|*.tiff|Portable Network Graphics (*.png)|*.png"
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                PictureBox1.ImageLocation = ofd.FileName
                ' A failed decode throws before this line. The Catch below then keeps the old
                ' label and picture.
                ImageLabel.Text = "Image : " & ofd.SafeFileName & " | Image Location : " & ofd.FileName & " | Image Width : " & PictureBox1.Image.Size.Width.ToString & " Pixels | Image Height : " & PictureBox1.Image.Size.Height.ToString & " Pixels"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AnythingToMKWSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnythingToMKWSToolStripMenuItem.Click
        ' Uses the project's default form instance, so clicking again while the window is open
        ' shows that same window rather than a new one.
        ConvertToMKWS.Show()
    End Sub

    Private Sub PNGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PNGToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        Try
            sfd.Title = "Save Image"
            sfd.Filter = "Portable Network Graphics (*.png)|*.png"
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If sfd.FilterIndex = 1 Then
                    ' Saves with the PNG encoder, which keeps transparency and full colour depth.
                    PictureBox1.Image.Save(sfd.FileName, ImageFormat.Png)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Changes only the current display mode, and My.Settings.IStyleFit is left as it was, so the
    ''' next start follows the saved setting again.
    ''' </summary>
    Private Sub ShrinkToFitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShrinkToFitToolStripMenuItem.Click
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub UnshrinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnshrinkToolStripMenuItem.Click
        PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
    End Sub

    Private Sub ChooseFromAndToToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChooseFromAndToToolStripMenuItem.Click
        Convertor.Show()
    End Sub

    Private Sub AboutMKWSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutMKWSToolStripMenuItem.Click
        AboutMKWS.Show()
    End Sub

    Private Sub AboutImakweesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutImakweesToolStripMenuItem.Click
        About.Show()
    End Sub

    ''' <summary>
    ''' Polls rather than reacting to events. A change to My.Settings.Status or My.Settings.Updater,
    ''' made anywhere, takes effect at the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If My.Settings.Status = False Then
            StatusStrip1.Visible = False
        Else
            StatusStrip1.Visible = True
        End If
        If My.Settings.Updater = False Then
            Updater.Visible = False
        Else
            Updater.Visible = True
        End If


        ' The exact string "No Image" is the marker for "nothing to save". Changing it in Load or
        ' the Blank handler without changing it here would leave Save As enabled on the start
        ' screen.
        If ImageLabel.Text = "No Image" Then
            SaveAsToolStripMenuItem.Enabled = False
            ' Both Save As menu items are toggled together, so the two entry points stay in step.
            SaveAsToolStripMenuItem1.Enabled = False
        Else
            SaveAsToolStripMenuItem.Enabled = True
            SaveAsToolStripMenuItem1.Enabled = True
        End If
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Settings.Show()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        Help.Show()
    End Sub

    ''' <summary>
    ''' Opens the update window from the Updater control, whose visibility the timer keeps tied to
    ''' My.Settings.Updater.
    ''' </summary>
    Private Sub Updater_Click(sender As Object, e As EventArgs) Handles Updater.Click
        Updates.Show()
    End Sub
End Class
