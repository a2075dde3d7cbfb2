''' <summary>The About MKWS, Help, About and Updates windows, opened from Form1.</summary>
Public Class WindowsTests
    Inherits UiTest

    ''' <summary>
    ''' Every window is expected to show the version of the assembly that holds Form1.
    ''' </summary>
    Private Shared ReadOnly Version As String = GetType(AlviTec.Form1).Assembly.GetName().Version.ToString()

    ''' <summary>
    ''' Opens Form1, clicks the chosen item, waits for window T and returns the text of its one
    ''' Label; Single throws if it has none or several.
    ''' </summary>
    Private Shared Function Click(Of T As Form)(item As Func(Of AlviTec.Form1, ToolStripItem)) As String
        Dim main As New AlviTec.Form1()
        main.Show()
        item(main).PerformClick()
        Return OpenForm(Of T)().Controls.OfType(Of Label).Single().Text
    End Function

    <Fact>
    Public Sub AboutMkws_TellsWhatAnMkwsFileIs()
        Assert.Contains("JPEG", Click(Of AlviTec.AboutMKWS)(Function(m) m.AboutMKWSToolStripMenuItem))
    End Sub

    <Fact>
    Public Sub Help_TellsHowTheMenusAreUsed()
        Dim text = Click(Of AlviTec.Help)(Function(m) m.HelpToolStripMenuItem1)
        ' Each menu path must be mentioned somewhere in the help text.
        For Each menu In {"File > Open", "Save As...", "Image > Blank", "Shrink To Fit", "Convert > Image To MKWS", "About MKWS", "Tools > Settings", "Check for Updates"}
            Assert.Contains(menu, text)
        Next
    End Sub

    <Fact>
    Public Sub About_ShowsTheNameAndVersion()
        Assert.Equal("AlviTec Version " & Version, Click(Of AlviTec.About)(Function(m) m.AboutImakweesToolStripMenuItem))
    End Sub

    <Fact>
    Public Sub CheckForUpdates_ShowsTheVersionInstalled()
        ' Updater is the Form1 menu item that opens the Updates window.
        Assert.Equal("Version Installed : " & Version, Click(Of AlviTec.Updates)(Function(m) m.Updater))
    End Sub
End Class
