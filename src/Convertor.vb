' Loads a picture chosen by the user into PictureBox1 and writes it back out in the format fixed
' by the menu entry that was clicked. The Browse handler sets ImageLocation so the picture box
' reads the file itself, and each Save As handler reads PictureBox1.Image, so a save has something
' to write only after a load. Each save handler builds its own one-entry SaveFileDialog, passes a
' fixed ImageFormat to Image.Save and shows any exception in an error box, while the Browse
' handler drops exceptions silently. A timer keeps reapplying the picture box's display mode from
' a user setting.
Imports System.Drawing

''' <summary>
''' Converter window: one Browse button loads a picture, and each "Save As..." entry writes it in one
''' fixed format.
''' </summary>
Public Class Convertor

    ''' <summary>
    ''' Wired to the Browse button. Setting ImageLocation makes the picture box load the file from
    ''' that path, after which PictureBox1.Image holds the decoded picture that the Save As handlers
    ''' write. If the dialog is cancelled, the current picture stays. Any exception is caught here
    ''' and dropped without a message.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim OFD As New OpenFileDialog
        Try
            OFD.Title = "Open Image"
            ' Filter entries come in "label|patterns" pairs, with the patterns separated by
            ' semicolons. The combined entry comes first, so it is the one selected by default,
            ' since FilterIndex starts at 1.
            OFD.Filter = "All Supported Formats(*.mkws,*.bmp,*.jpg.*.jpeg,*.painetta,*.gif,*.emf,*.wmf,*.tiff,*.png)|*.mkws;*.bmp;*.jpg;*.jpeg;*.painetta;*.gif;*.emf;*.wmf;*.tiff;*.png|Imakwees Image (*.mkws)|*.mkws|Bitmap Image (*.bmp)|*.bmp|Joint Photographic Experts Group Image (*.jpeg,*.jpg)|*.jpeg;*.jpg|Painetta Image (*.painetta)|*.painetta|Graphics Interchange Format Image (*.gif)|*.gif|Enhanced Metafile Image (*.emf)|*.emf|Windows Metafile Image (*.wmf)|*.wmf|Tagged Image File Format Image (*.tiff)|*.tiff|Portable Network Graphics (*.png)|*.png"
            If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                PictureBox1.ImageLocation = OFD.FileName
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "All Supported Formats(*.mkws,*.bmp,*.jpg.*.jpeg,*.painetta,*.gif,*.emf,*.emf,*.tiff,*.png,*.ico)|*.mkws;*.bmp;*.jpg;*.jpeg;*.painetta;*.gif;*.emf;*.emf;*.tiff;*.png;*.ico|Imakwees Image (*.mkws)|*.mkws|Bitmap Image (*.bmp)|*.bmp|Joint Photographic Experts Group Image (*.jpeg,*.jpg)|*.jpeg;*.jpg|Painetta Image (*.painetta)|*.painetta|Graphics Interchange Format Image (*.gif)|*.gif|Enhanced Metafile Image (*.emf)|*.emf|Windows Metafile Image (*.wmf)|*.wmf|Tagged Image File Format Image (*.tiff)|*.tiff|Portable Network Graphics (*.png)|*.png|Windows Icon (*.ico)|*.ico"
            SFD.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim OFD As New OpenFileDialog
        Try
            OFD.Title = "Open Icon"
            OFD.Filter = "Icon(*.ico)|*.ico"
            If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                PictureBox1.Image = My.Resources.icon
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every Save As handler follows this shape. A fresh dialog is made on each click with a single
    ''' filter entry, the picture is saved with a fixed ImageFormat, and any failure is reported in
    ''' a box titled Save Image. A failure can be an unwritable path as well as a missing picture.
    ''' </summary>
    Private Sub BMPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BMPToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Bitmap Image (*.bmp)|*.bmp"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' FilterIndex is 1-based. With a one-entry filter, it is 1 whenever the user
                ' confirms, so this check passes on every OK.
                If SFD.FilterIndex = 1 Then
                    ' If no picture has been loaded, Image is Nothing. The call then throws, the
                    ' Catch shows the error, and nothing is written.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Bmp) 'Save As Given FileName To BMP (Bitmap) Image Type
                End If
            End If
        Catch ex As Exception
            ' Only ex.Message is shown. The handler then returns normally, and the picture box is
            ' left unchanged.
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub JPGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JPGToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            ' Both patterns sit in one entry, so FilterIndex is 1 whichever extension the user
            ' types. The data written is JPEG either way.
            SFD.Filter = "Joint Photographic Experts Group Image (*.jpeg . *.jpg)|*.jpeg;*.jpg"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' No EncoderParameters are passed, so the JPEG encoder uses its default
                    ' quality.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Jpeg) 'Save As Given FileName To JPG (Joint Photographic Experts Group) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PainettaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PainettaToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Painetta Image (*.painetta)|*.painetta"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' The bytes written are GIF-encoded. Only the .painetta extension from the
                    ' dialog sets this file apart from one written by the GIF handler below.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Gif) 'Save As Given FileName To PAINETTA (Imakwees) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GIFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GIFToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Graphics Interchange Format Image (*.gif)|*.gif"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' GIF holds at most 256 colours, so a full-colour picture loses colour detail
                    ' when saved here.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Gif) 'Save As Given FileName To GIF (Graphics Interchange Format) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EMFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMFToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Enhanced Metafile Image (*.emf)|*.emf"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' GDI+ ships no EMF encoder, so Image.Save falls back to writing PNG data
                    ' under the .emf name. The WMF handler behaves the same way.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Emf) 'Save As Given FileName To EMF (Enhanced Metafile) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WMFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WMFToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Windows Metafile Image (*.wmf)|*.wmf"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Wmf) 'Save As Given FileName To WMF (Windows Metafile) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ICOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICOToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Windows Icon (*.ico)|*.ico"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' The file name and filter ask for .ico, but the bytes written depend only on
                    ' ImageFormat.Icon. Any exception from the save is shown like the others.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Icon)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TIFFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIFFToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Tagged Image File Format Image (*.tiff)|*.tiff"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' As with JPEG, no EncoderParameters are given, so the TIFF encoder's default
                    ' settings decide compression and colour depth.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Tiff) 'Save As Given FileName To TIFF (Tagged Image File Format) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PNGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PNGToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Portable Network Graphics (*.png)|*.png"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SFD.FilterIndex = 1 Then
                    ' PNG is lossless and keeps an alpha channel, so the pixels of the loaded
                    ' picture come through unchanged.
                    PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Png) 'Save As Given FileName To PNG (Portable Network Graphics) Image Type
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The user setting is polled on every tick instead of reacting to a change, so a new value of
    ''' CIStyleFit takes effect within one timer interval. False shows the picture centred at its
    ''' own size, clipping any part larger than the box. True stretches it to fill the box, ignoring
    ''' its aspect ratio.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If My.Settings.CIStyleFit = False Then
            PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
        Else
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        End If

    End Sub

End Class
