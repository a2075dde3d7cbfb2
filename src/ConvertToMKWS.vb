''' <summary>
''' Loads any supported picture and writes it as an Imakwees (.mkws) image, which is JPEG data, as
''' Form1's File > Save As writes it.
''' </summary>
Public Class ConvertToMKWS

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim OFD As New OpenFileDialog
        Try
            OFD.Title = "Open Image"
            OFD.Filter = "All Supported Formats(*.mkws,*.bmp,*.jpg.*.jpeg,*.painetta,*.gif,*.emf,*.wmf,*.tiff,*.png)|*.mkws;*.bmp;*.jpg;*.jpeg;*.painetta;*.gif;*.emf;*.wmf;*.tiff;*.png|Imakwees Image (*.mkws)|*.mkws|Bitmap Image (*.bmp)|*.bmp|Joint Photographic Experts Group Image (*.jpeg,*.jpg)|*.jpeg;*.jpg|Painetta Image (*.painetta)|*.painetta|Graphics Interchange Format Image (*.gif)|*.gif|Enhanced Metafile Image (*.emf)|*.emf|Windows Metafile Image (*.wmf)|*.wmf|Tagged Image File Format Image (*.tiff)|*.tiff|Portable Network Graphics (*.png)|*.png"
            If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                PictureBox1.ImageLocation = OFD.FileName
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With no picture loaded, Image is Nothing: the call throws, the Catch shows the error, and
    ''' nothing is written.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim SFD As New SaveFileDialog
        Try
            SFD.Title = "Save Image"
            SFD.Filter = "Imakwees Image (*.mkws)|*.mkws"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                PictureBox1.Image.Save(SFD.FileName, Imaging.ImageFormat.Jpeg) 'Save As Given FileName To MKWS (Imakwees) Image Type
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
