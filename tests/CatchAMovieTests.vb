Imports braneDor.ModMain

''' <summary>
''' Catch A Movie (frmCatch), opened from the streamer's Options menu behind the trial gate.
''' </summary>
Public Class CatchAMovieTests
    Private ReadOnly F As braneDor.My.MyProject.MyForms = braneDor.My.MyProject.Forms

    <Fact>
    Public Sub GoPlaysThePastedLinkInTheMainBrowserAndSaveKeepsItInMyLinks()
        Directory.CreateDirectory(DataPath())
        For Each name In {"\SITEQueue.txt", "\SITEQueue.htm"}
            If File.Exists(DataPath() & name) Then Kill(DataPath() & name)
        Next
        Dim link = "http://videosites.example/movie.htm?a=1&b=2"
        F.frmStreamer.Show()
        F.frmStreamer.CATCH_A_MOVIE.PerformClick()
        Assert.True(F.frmCatch.Visible)
        F.frmMain.WindowState = FormWindowState.Minimized
        F.frmMain.btnRip.ForeColor = Color.Yellow
        F.frmCatch.cmbUrl.Text = link
        F.frmCatch.GO.PerformClick()
        ' The search for a stream is cancelled and the main window comes back with the link.
        Assert.Equal(Color.Lime, F.frmMain.btnRip.ForeColor)
        Assert.Equal(FormWindowState.Normal, F.frmMain.WindowState)
        Assert.Same(F.frmMain.brwMain, theBrowser)
        Assert.Contains("CAM Played " & link, sRunLog)

        Assert.True(F.frmCatch.PlayLater.Available)
        F.frmCatch.PlayLater.PerformClick()
        F.frmCatch.cmbSave.Text = "Movie <1>"
        F.frmCatch.SAVE.PerformClick()
        Dim entry = "<a href=""http://videosites.example/movie.htm?a=1&amp;b=2""><h4><font color=""white"">Movie &lt;1&gt;</font></h4></a>"
        Assert.Equal(entry, File.ReadAllText(DataPath() & "\SITEQueue.txt").TrimEnd())
        Assert.Contains("<body bgColor=""black""><font color=""white"">" & entry & "</font></body></html>", File.ReadAllText(DataPath() & "\SITEQueue.htm"))
        Assert.True(F.frmCatch.GO.Available And Not F.frmCatch.SAVE.Available)
        F.frmCatch.Close()
        F.frmStreamer.Close()
        F.fTip.Close()
    End Sub
End Class
