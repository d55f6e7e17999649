Imports braneDor.ModMain

''' <summary>
''' The main window's own handlers, called on the default instance without showing it (showing it
''' runs the start-up and the refused trial).
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ShowMainYouTubeAndMoviesAndTVSwitchThePanels()
        With Forms.frmMain
            .YOUTUBE.PerformClick()
            Assert.Equal(DockStyle.Fill, .pnlYouTube.Dock)
            Assert.Same(.brwYouTube, theBrowserTOZOOM)
            ' The panes' Url stays Nothing without an HTML engine, so the STOPPED.htm check after
            ' the switch throws; the program's UnhandledException handler logs it.
            Record.Exception(New Action(Sub() .btnMoviesAndTV.PerformClick()))
            Assert.Equal(DockStyle.Fill, .pnlMovies_and_TV.Dock)
            Assert.Equal(DockStyle.None, .pnlYouTube.Dock)
            .BACKTOSUPPORT.PerformClick()
            Assert.Equal(DockStyle.Fill, .pnlVideoStream.Dock)
            Assert.Equal(DockStyle.None, .pnlMovies_and_TV.Dock)
            Assert.Equal("braneDor Desktop - MAIN + Content Search + Options", .Text)
        End With
        Forms.frmGoogleSearch.Close()
        Forms.fTip.Close()
    End Sub

    <Fact>
    Public Sub OpeningASiteLogsItsEvalLine()
        Forms.frmMain.btnVioozSite.PerformClick()
        Assert.EndsWith(" - Selected Viooz HD Site" & vbCrLf, sRunLog)
        Assert.Equal("http://viooz.ac/movies/", sLastSelected)
        Assert.Equal(DockStyle.Fill, Forms.frmMain.pnlVideoStream.Dock)
    End Sub

    <Fact>
    Public Sub PreNavBlocksAndCountsAdsAndRoutesYouTubeAndStreamingHosts()
        With Forms.frmMain
            bUserSiteEntered = False
            BLOCKEDCNT = 0
            Assert.True(.PreNav("http://ads.example.com/banner"))
            Assert.True(.PreNav("http://syndication.EXOCLICK.com/x"))
            Assert.Equal(2, BLOCKEDCNT)

            Assert.True(.PreNav("https://www.youtube.com/watch?v=abc"))
            Assert.Equal(DockStyle.Fill, .pnlYouTube.Dock)
            ' An embedded player is not routed: it loads in its page.
            Assert.False(.PreNav("https://www.youtube.com/embed/abc"))

            ' Drive links (frmGoogleDrive) and external sites (the system browser) are routed only
            ' while brwMain shows a page; with no HTML engine its Url stays Nothing, so they are not,
            ' and the streamer's path, testing that Url after it opens the streamer, shows a box.
            Using d As New Dialogs()
                .PreNav("http://stagevu.com/video/abc")
            End Using
            Assert.True(Forms.frmStreamer.Visible)
            Assert.Equal("CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM", Forms.frmStreamer.lblRecStatus.Text)
            Forms.frmStreamer.Close()

            ' Links on none of the lists open in the main browser unless the user entered the site.
            Assert.False(.PreNav("http://unlisted.example/page"))
        End With
        Forms.fTip.Close()
    End Sub

    <Fact>
    Public Sub MyLinksAreAddedShownAndCleared()
        Directory.CreateDirectory(DataPath())
        For Each q In Directory.GetFiles(DataPath(), "SITEQueue.*")
            File.Delete(q)
        Next
        Using d As New Dialogs()
            AddSiteLink("Tom & Jerry ""Live"" <1>", "http://veehd.com/video/1?a=1&b=2")
            Forms.frmMain.AddCatchAMovie("", "http://stagevu.com/video/2")
        End Using
        Dim htm = File.ReadAllText(DataPath() & "\SITEQueue.htm")
        Assert.StartsWith("<html>", htm)
        Assert.Contains("<a href=""http://veehd.com/video/1?a=1&amp;b=2""><h4><font color=""white"">Tom &amp; Jerry &quot;Live&quot; &lt;1&gt;</font></h4></a>", htm)
        Assert.Contains("<a href=""http://stagevu.com/video/2""><h4><font color=""white"">My Movie - UNTITLED</font></h4></a></font></body></html>", htm)
        Assert.DoesNotContain("<html>", File.ReadAllText(DataPath() & "\SITEQueue.txt"))

        Forms.frmMain.btnShowSiteLinks.PerformClick()
        Assert.True(Forms.frmMyLinks.Visible)
        Forms.frmMyLinks.Close()

        Using d As New Dialogs(DialogResult.Yes)
            Forms.frmMain.btnClearSiteLinks.PerformClick()
            Assert.False(File.Exists(DataPath() & "\SITEQueue.htm"))
            Assert.False(File.Exists(DataPath() & "\SITEQueue.txt"))
            Forms.frmMain.btnShowSiteLinks.PerformClick()
            Assert.Equal("You have not added any links to the My Links watch list to show.", d.Texts.Last())
        End Using
        Assert.False(Forms.frmMyLinks.Visible)
    End Sub

    <Fact>
    Public Sub TheZoomSliderSetsItsLabel()
        With Forms.frmMain
            Dim texts As New List(Of String)
            AddHandler .lblZoom.TextChanged, Sub() texts.Add(.lblZoom.Text)
            .ZOOMSLIDE.Value = 150
            GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(.ZOOMSLIDE, {EventArgs.Empty})
            ' The zoom itself (ExecWB on the ActiveX browser) has no browser here, so the label goes
            ' on to say ERROR.
            Assert.Equal({"150%", "ERROR"}, texts)
        End With
    End Sub

    <Fact>
    Public Sub AppTipsToggle()
        bAppTips = True
        Using d As New Dialogs()
            Forms.frmMain.btnAppTips.PerformClick()
            Assert.False(bAppTips)
            Assert.Equal("APP TIPS are OFF", Forms.frmMain.btnAppTips.Text)
            Forms.frmMain.btnAppTips.PerformClick()
            Assert.True(bAppTips)
            Assert.Equal("APP TIPS are ON", Forms.frmMain.btnAppTips.Text)
            Assert.StartsWith("APP TIPS are now OFF", d.Texts(0))
        End Using
    End Sub

    <Fact>
    Public Sub TheWelcomeNoteOpensLargerInTheMiddleOfTheScreen()
        ShowNotes("WELCOME - Getting Started", "How to get the best video response")
        Assert.True(Dialogs.Pump(5, Function() Forms.frmNOTES.Width = 800))
        Assert.Equal(1.0, Forms.frmNOTES.Opacity)
    End Sub

    <Fact>
    Public Sub FeedbackTextReachesTheRunLog()
        Forms.frmMain.btnShowFeedback.PerformClick()
        Assert.True(Forms.frmFeedback.Visible)
        Forms.frmFeedback.txtFeedBack.Text = "Works well"
        Forms.frmFeedback.btnSubmitFeedback.PerformClick()
        Assert.EndsWith(" - FEEDBACK: Works well" & vbCrLf, sRunLog)
        Assert.False(Forms.frmFeedback.Visible)
    End Sub

    <Fact>
    Public Sub ClearingTheCacheAsksFirst()
        Using d As New Dialogs(DialogResult.No)
            Forms.frmMain.CLEARCACHE.PerformClick()
            Assert.StartsWith("If the recording process has been working for you", d.Texts.Single())
        End Using
        Assert.DoesNotContain("CLEARTHECACHE performed", "" & sRunLog)
    End Sub

    <Fact>
    Public Sub GoogleRetrySearchesTheSiteAgainWithTheEditedText()
        GOOGLE_ParmType = "Actor"
        With Forms.frmGoogleSearch
            .cmbSelectSupportedSite.Text = "viooz.ac"
            .txtGOOGLE_LINK_STRING.Text = "Tom Hanks"
            .btnGOOGLE_RETRY.Visible = True
            .btnGOOGLE_RETRY.PerformClick()
            Assert.EndsWith(" - GOOGLE Search: viooz.ac : Actor" & vbCrLf, sRunLog)
        End With
        Forms.frmGoogleSearch.Close()
        GOOGLE_ParmType = "NOTSET"
    End Sub
End Class
