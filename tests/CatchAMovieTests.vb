Imports braneDor.ModMain

''' <summary>
''' Catch A Movie (frmCatch), opened from the streamer's Options menu behind the trial gate.
''' </summary>
Public Class CatchAMovieTests

    <Fact>
    Public Sub GoPlaysThePastedLinkInTheMainBrowserAndSaveKeepsItInMyLinks()
        Directory.CreateDirectory(DataPath())
        For Each name In {"\SITEQueue.txt", "\SITEQueue.htm"}
            If File.Exists(DataPath() & name) Then Kill(DataPath() & name)
        Next
        Dim link = "http://videosites.example/movie.htm?a=1&b=2"
        Forms.frmStreamer.Show()
        Forms.frmStreamer.CATCH_A_MOVIE.PerformClick()
        Assert.True(Forms.frmCatch.Visible)
        Forms.frmMain.WindowState = FormWindowState.Minimized
        Forms.frmMain.btnRip.ForeColor = Color.Yellow
        Forms.frmCatch.cmbUrl.Text = link
        Forms.frmCatch.GO.PerformClick()
        ' The search for a stream is cancelled and the main window comes back with the link.
        Assert.Equal(Color.Lime, Forms.frmMain.btnRip.ForeColor)
        Assert.Equal(FormWindowState.Normal, Forms.frmMain.WindowState)
        Assert.Same(Forms.frmMain.brwMain, theBrowser)
        Assert.Contains("CAM Played " & link, sRunLog)

        Assert.True(Forms.frmCatch.PlayLater.Available)
        Forms.frmCatch.PlayLater.PerformClick()
        Forms.frmCatch.cmbSave.Text = "Movie <1>"
        Forms.frmCatch.SAVE.PerformClick()
        Dim entry = "<a href=""http://videosites.example/movie.htm?a=1&amp;b=2""><h4><font color=""white"">Movie &lt;1&gt;</font></h4></a>"
        Assert.Equal(entry, File.ReadAllText(DataPath() & "\SITEQueue.txt").TrimEnd())
        Assert.Contains("<body bgColor=""black""><font color=""white"">" & entry & "</font></body></html>", File.ReadAllText(DataPath() & "\SITEQueue.htm"))
        Assert.True(Forms.frmCatch.GO.Available And Not Forms.frmCatch.SAVE.Available)
        Forms.frmCatch.Close()
        Forms.frmStreamer.Close()
        Forms.fTip.Close()
    End Sub
End Class
