Imports System.Drawing.Imaging
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>The main window Form1, driven through its own menu items.</summary>
Public Class ViewerTests
    Inherits UiTest

    ''' <summary>
    ''' Reaches protected instance members of the application object by reflection.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Form1 with a width x height picture opened through File > Open, once its timer has enabled saving.</summary>
    Private Shared Function OpenPicture(width As Integer, height As Integer) As AlviTec.Form1
        Dim main As New AlviTec.Form1()
        main.Show()
        AnswerDialog(MakePng(width, height))
        main.OpenToolStripMenuItem.PerformClick()
        ' Form1's timer enables saving on a later tick, so the helper waits rather than returning
        ' at once.
        Assert.True(Pump(Function() main.SaveAsToolStripMenuItem.Enabled))
        Return main
    End Function

    <Fact>
    Public Sub Start_OpensForm1MaximisedWithNoImageAndSavingDisabled()
        ' Calling OnCreateMainForm builds the main form as start-up would, without running the
        ' application loop; MainForm is a protected property of the base class.
        Dim app As New AlviTec.My.MyApplication()
        GetType(AlviTec.My.MyApplication).GetMethod("OnCreateMainForm", Flags).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Flags).GetValue(app), AlviTec.Form1)
        ' The window state is checked before Show, so it comes from form creation itself.
        Assert.Equal(FormWindowState.Maximized, main.WindowState)
        main.Show()

        Assert.Equal("AlviTec", main.Text)
        Assert.Equal("No Image", main.ImageLabel.Text)
        Assert.Equal(PictureBoxSizeMode.CenterImage, main.PictureBox1.SizeMode)
        ' The timer must leave both Save As entries disabled when only the blank picture is shown.
        Assert.True(Pump(Function() Not main.SaveAsToolStripMenuItem.Enabled AndAlso Not main.SaveAsToolStripMenuItem1.Enabled))
    End Sub

    <Fact>
    Public Sub Open_ShowsThePictureAndItsSizeAndEnablesSaving()
        Dim main As New AlviTec.Form1()
        main.Show()
        ' Both Open entries are tried on one window; each load replaces the previous picture and
        ' label.
        For Each item In {main.OpenToolStripMenuItem, main.OpenToolStripMenuItem1}
            Dim file = MakePng(37, 23)
            AnswerDialog(file)
            item.PerformClick()

            Assert.Equal(New Size(37, 23), main.PictureBox1.Image.Size)
            ' Checked right after the click with no Pump, so opening must finish before the click
            ' returns; for a 37 x 23 PNG the label reads Image : name | Image Location : path |
            ' Image Width : 37 Pixels | Image Height : 23 Pixels.
            Assert.Equal("Image : " & Path.GetFileName(file) & " | Image Location : " & file & " | Image Width : 37 Pixels | Image Height : 23 Pixels", main.ImageLabel.Text)
        Next
        Assert.True(Pump(Function() main.SaveAsToolStripMenuItem.Enabled AndAlso main.SaveAsToolStripMenuItem1.Enabled))
    End Sub

    <Fact>
    Public Sub SaveAs_WritesMkwsWithTheJpegEncoderAndShowsAFailure()
        Dim main = OpenPicture(30, 20)
        Dim file = TempFile(".mkws")
        AnswerDialog(file)
        main.SaveAsToolStripMenuItem.PerformClick()
        Assert.Equal(Tuple.Create(ImageFormat.Jpeg.Guid, New Size(30, 20)), Decode(file))

        Dim shown = AnswerMessage()
        ' TempFile("") names a folder that is never created, so saving inside it fails and the
        ' error message must appear.
        AnswerDialog(Path.Combine(TempFile(""), "missing.mkws"))
        main.SaveAsToolStripMenuItem.PerformClick()
        Assert.True(shown())
    End Sub

    ''' <summary>
    ''' A name typed without an extension gets the entry's own. EMF, WMF and ICO have no encoder, so
    ''' GDI+ writes PNG data for them.
    ''' </summary>
    <Theory>
    <InlineData("BMP", ".bmp", "Bmp")>
    <InlineData("JPG", ".jpeg", "Jpeg")>
    <InlineData("Painetta", ".painetta", "Gif")>
    <InlineData("GIF", ".gif", "Gif")>
    <InlineData("EMF", ".emf", "Png")>
    <InlineData("WMF", ".wmf", "Png")>
    <InlineData("ICO", ".ico", "Png")>
    <InlineData("TIFF", ".tiff", "Tiff")>
    <InlineData("PNG", ".png", "Png")>
    Public Sub SaveAsEntry_WritesItsFormat(entry As String, ext As String, format As String)
        Dim main = OpenPicture(30, 20)
        ' No extension is typed, so the dialog appends the entry's own, which is why the file is
        ' read back as file & ext.
        Dim file = TempFile("")
        AnswerDialog(file)
        main.SaveAsToolStripMenuItem1.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = entry).PerformClick()

        ' Looks up the static ImageFormat property by name, for example "Gif" gives
        ' ImageFormat.Gif, whose Guid the saved bytes must match.
        Dim expected = CType(GetType(ImageFormat).GetProperty(format).GetValue(Nothing), ImageFormat)
        Assert.Equal(Tuple.Create(expected.Guid, New Size(30, 20)), Decode(file & ext))
    End Sub

    <Fact>
    Public Sub Blank_BringsBackTheBlankPictureAndDisablesSaving()
        Dim main = OpenPicture(30, 20)
        main.BlankToolStripMenuItem.PerformClick()

        ' Blank puts back the imakwees resource picture, recognised here by its size.
        Assert.Equal(AlviTec.My.Resources.imakwees.Size, main.PictureBox1.Image.Size)
        Assert.Equal("No Image", main.ImageLabel.Text)
        Assert.True(Pump(Function() Not main.SaveAsToolStripMenuItem.Enabled AndAlso Not main.SaveAsToolStripMenuItem1.Enabled))
    End Sub

    <Fact>
    Public Sub ShrinkToFitAndUnshrink_StretchAndCentreThePicture()
        Dim main = OpenPicture(30, 20)
        ' Shrink To Fit stretches the picture and Unshrink centres it again.
        main.ShrinkToFitToolStripMenuItem.PerformClick()
        Assert.Equal(PictureBoxSizeMode.StretchImage, main.PictureBox1.SizeMode)
        main.UnshrinkToolStripMenuItem.PerformClick()
        Assert.Equal(PictureBoxSizeMode.CenterImage, main.PictureBox1.SizeMode)
    End Sub
End Class
