Imports System.Drawing.Imaging

''' <summary>The Convertor and Image To MKWS windows, opened from Form1's Convert menu.</summary>
Public Class ConvertTests
    Inherits UiTest

    ''' <summary>
    ''' Builds and shows a fresh Form1, clicks the menu item that item picks, then waits for the
    ''' window of type T; OpenForm's Single throws if none or several are open.
    ''' </summary>
    Private Shared Function ShowFromForm1(Of T As Form)(item As Func(Of AlviTec.Form1, ToolStripMenuItem)) As T
        Dim main As New AlviTec.Form1()
        main.Show()
        item(main).PerformClick()
        Return OpenForm(Of T)()
    End Function

    <Fact>
    Public Sub Convertor_BrowseThenSaveImageAsWritesTheChosenFormat()
        Dim win = ShowFromForm1(Of AlviTec.Convertor)(Function(m) m.ChooseFromAndToToolStripMenuItem)
        ' Armed before the click because ShowDialog blocks; the timer fills in and confirms the
        ' Open dialog while it is modal.
        AnswerDialog(MakePng(30, 20))
        win.ToolStripButton1.PerformClick()
        ' The message loop must run until the chosen file shows in PictureBox1, or the save below
        ' would find no Image.
        Assert.True(Pump(Function() win.PictureBox1.Image IsNot Nothing))

        Dim file = TempFile(".bmp")
        AnswerDialog(file)
        win.BMPToolStripMenuItem.PerformClick()
        ' Decode reads the bytes back, so this proves the data is BMP at 30 x 20, not merely that
        ' the name ends in .bmp.
        Assert.Equal(Tuple.Create(ImageFormat.Bmp.Guid, New Size(30, 20)), Decode(file))
    End Sub

    <Fact>
    Public Sub Convertor_SaveWithNoPictureShowsTheErrorAndWritesNothing()
        Dim win = ShowFromForm1(Of AlviTec.Convertor)(Function(m) m.ChooseFromAndToToolStripMenuItem)
        Dim file = TempFile(".png")
        ' Armed first so the error box raised by the failed save is closed and recorded instead of
        ' blocking the test.
        Dim shown = AnswerMessage()
        AnswerDialog(file)
        win.PNGToolStripMenuItem.PerformClick()
        Assert.True(shown())
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub ImageToMkws_BrowseThenSaveWritesJpegData()
        Dim win = ShowFromForm1(Of AlviTec.ConvertToMKWS)(Function(m) m.AnythingToMKWSToolStripMenuItem)
        AnswerDialog(MakePng(30, 20))
        win.ToolStripButton1.PerformClick()
        Assert.True(Pump(Function() win.PictureBox1.Image IsNot Nothing))

        Dim file = TempFile(".mkws")
        AnswerDialog(file)
        win.ToolStripButton2.PerformClick()
        ' The .mkws file must decode as JPEG data.
        Assert.Equal(Tuple.Create(ImageFormat.Jpeg.Guid, New Size(30, 20)), Decode(file))
    End Sub
End Class
