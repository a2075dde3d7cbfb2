Imports System.Drawing.Imaging

''' <summary>
''' Drives the forms as a user would: answers the next Open or Save dialog, lets the timers tick,
''' and closes every window when a test ends.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    ''' <summary>Types path into the next file dialog that opens and presses its Open or Save button.</summary>
    Protected Shared Sub AnswerDialog(path As String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                For Each dlg As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim fileName = dlg.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                    If fileName Is Nothing Then Continue For
                    t.Stop()
                    fileName.Text = path
                    dlg.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                Next
            End Sub
        t.Start()
    End Sub

    ''' <summary>Closes the next message box that opens, and returns whether one has opened so far.</summary>
    Protected Shared Function AnswerMessage() As Func(Of Boolean)
        Dim shown = False
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Return
                t.Stop()
                shown = True
                box.Close()
            End Sub
        t.Start()
        Return Function() shown
    End Function

    ''' <summary>Lets the message loop run until done is true, for five seconds at most.</summary>
    Protected Shared Function Pump(done As Func(Of Boolean)) As Boolean
        Dim sw = Stopwatch.StartNew()
        Do Until done() OrElse sw.Elapsed.TotalSeconds > 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return done()
    End Function

    Protected Shared Function TempFile(ext As String) As String
        Return Path.Combine(Path.GetTempPath(), "alvitec-" & Guid.NewGuid().ToString("N") & ext)
    End Function

    ''' <summary>Writes a width x height PNG to a new temporary file and returns its path.</summary>
    Protected Shared Function MakePng(width As Integer, height As Integer) As String
        Dim file = TempFile(".png")
        Using bmp As New Bitmap(width, height)
            bmp.Save(file, ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>The format and size that the bytes of a saved file decode to.</summary>
    Protected Shared Function Decode(saved As String) As Tuple(Of Guid, Size)
        Using img = Image.FromStream(New MemoryStream(File.ReadAllBytes(saved)))
            Return Tuple.Create(img.RawFormat.Guid, img.Size)
        End Using
    End Function

    Protected Shared Function OpenForm(Of T As Form)() As T
        Pump(Function() Application.OpenForms.OfType(Of T).Any())
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class
