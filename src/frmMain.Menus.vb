' Handles the main form's menu and toolbar clicks. Most handlers pass a label to eval and then
' either load a URL into the embedded brwMain or open it in the default browser through
' Process.Start. Several first load the local SupportFiles\STOPPED.htm page and pump messages with
' DoEvents before loading the real address. Other handlers work with forms and flags shared across
' the program: frmStreamer for recording, the fTip tip window, frmRegister, bMAXEDSCREEN, bStartUp
' and bIsRipping. The timer handler r_Tick uses the counter f to close helper windows and
' periodically lock the form behind the registration window.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tick counter owned by r_Tick. It rises by one on each tick while frmRegister is hidden, and
    ''' is reset to 0 when the registration window is shown.
    ''' </summary>
    Private f As Integer

    ''' <summary>
    ''' These numbers match the standard OLECMDID and OLECMDEXECOPT values of the browser control's
    ''' command interface, so they must not be renumbered.
    ''' </summary>
    Private Enum Exec
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum
    Private Enum execOpt
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
    End Enum
    Private Sub btnYTAddDownloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYTAddDownloadButton.Click
        On Error Resume Next
        ' InStr is 1-based and returns 0 when the text is absent, so > 0 means "contains".
        ' CompareMethod.Binary makes the match case-sensitive. Embedded-player pages are rejected
        ' first, and then any page without a watch query is rejected.
        If InStr(brwYouTube.Url.ToString, "YTEMBEDS", CompareMethod.Binary) > 0 Or InStr(brwYouTube.Url.ToString, "/BackGround", CompareMethod.Binary) > 0 Then
            MsgBox("This is an EMBEDDED YouTube video.  To download it click the YouTube logo on the player to watch it at YouTube and then try your download again.")
            Exit Sub
        End If
        If InStr(brwYouTube.Url.ToString, "/watch?v=", CompareMethod.Binary) = 0 Then
            MsgBox("Please select and play a YouTube video to download it.")
            Exit Sub
        End If

        ' Takes the first body element of the current page. If the page has none, indexing fails
        ' and On Error Resume Next carries on with the following lines.
        Dim bodyEl As HtmlElement = brwYouTube.Document.GetElementsByTagName("body")(0)
        Dim element As Mshtml.IHTMLScriptElement
        Dim scriptEl As HtmlElement = brwYouTube.Document.CreateElement("script")
        ' The script text is set through the MSHTML script-element interface, because HtmlElement
        ' has no script-text property. The element is appended before InvokeScript, so "Run" can
        ' only be called once whatever sResult returns for the file under DataPath() has been
        ' added to the page.
        element = scriptEl.DomElement
        element.text = sResult(DataPath() & "\SupportFiles\sCript.js")
        bodyEl.AppendChild(scriptEl)
        brwYouTube.Document.InvokeScript("Run")


        ' The tip is shown even if the injection failed, because errors are resumed rather than
        ' reported.
        fTip.Show()
        fTip.Msg.Text = "Scroll down and Look for the YELLOW DROPDOWN DOWNLOAD button next to the YouTube LIKE button.  Click it and select the type of file you wish to save. If the DOWNLOAD can be performed you will be asked WHERE you want to save the file.Change the file name and location as necessary."
        fTip.Opacity = 1

    End Sub

    Private Sub VEEHD_MAIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VEEHD_MAIN.Click
        On Error Resume Next
        ' Same shape as the site handlers below: a fixed label goes to eval, then the page loads
        ' in the embedded browser, with errors ignored.
        eval("Selected LEVIDIA - VEEHD")
        brwMain.Navigate("http://www.levidia.ch/video-hosts.php?h=34") 'ALL MOVIES AND SERIES
    End Sub
    Private Sub GLOWGAZE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLOWGAZE.Click
        On Error Resume Next
        eval("Selected g2g.fm")
        brwMain.Navigate("http://www.glowgaze.com/")
    End Sub
    Private Sub SHUSHSE_MAIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHUSHSE_MAIN.Click
        On Error Resume Next
        eval("Selected shush.SE")
        brwMain.Navigate("http://www.shush.se/index.php?shows")
    End Sub
    Private Sub RANIER_MAIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RANIER_MAIN.Click
        On Error Resume Next
        eval("Selected RANIERLAND")
        brwMain.Navigate("http://movieland.example/")
    End Sub
    Private Sub AD_IGNORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD_IGNORE.Click
        On Error Resume Next
        frmNOTES.lblHelpTitle.Text = "AD IGNORE !"
        frmNOTES.lblHelpNotes.Text = "AD IGNORE BLOCKS popups and possible malware and links to sites outside of the site's domain you are viewing.  Ads embedded in pages are ignored when you click them. If a link is ignored (Does NOT Respond) when you click it and you want to open it try dragging it or copying it's link to 'Catch A  Movie'.  However, this action is NOT RECOMMENDED unless it's a site you know and trust.  Once you get to a site using 'Catch A Movie', AD IGNORE will work within that site's domain. It is recommended that you are familiar with ALL links that you view using this method. "
        frmNOTES.Show()
        eval("Clicked AD IGNORE")
    End Sub

    Private Sub MAXSCREEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAXSCREEN.Click
        ' The registration window is closed before the prompt. Cancel leaves everything unchanged.
        ' The only other result, OK, falls through to the switch.
        If frmRegister.Visible = True Then frmRegister.Close()
        Select Case MsgBox("CLICK CANCEL TO EXIT THIS OPTION OR PLEASE READ CAREFULLY BEFORE CLICKING OK !!" & vbCrLf & vbCrLf & " IF YOU CLICK OK YOUR SCREEN RESOLUTION WILL BE SET TO ITS MAXIMUM RESOLUTION.  THIS WILL MAXIMIZE AND MAY UPSCALE VIDEO QUALITY. Use FULL SCREEN for your videos if you wish and adjust your monitor as necessary. You can use 'Exit MAXSCREEN' if you wish to return to your previous settings.  Also, you may need to adjust the ZOOM controls for browser windows when moving back and forth between MAX and NORM resolutions. When you CLOSE the program your Screen Resolution will be automatically re-set BACK to WHERE IT WAS BEFORE YOU MAXIMIZED THE RESOLUTION." & vbCrLf & vbCrLf & "If you are using an HDMI connection to your HD TV you might want to make adjustments to your HDTV to maximize viewing in 720P or 1080P screen size which is normally 1920X1080. NOTE: MAX SCREEN SIZE might be different than 1920X1080 for your PC. THIS MAY OR MAY NOT WORK FOR YOUR INDIVIDUAL NEEDS.", vbOKCancel, "SWITCH TO MAX SCREEN RESOLUTION?")

            Case MsgBoxResult.Cancel
                Exit Sub
        End Select
        ' Error suppression starts only after the prompt, so the message box itself is not
        ' covered.
        On Error Resume Next
        ' The menu item is disabled before DO_MAXSCREEN runs. NORMSCREEN on this form and on
        ' frmStreamer is enabled only if bMAXEDSCREEN is true afterwards, which keeps the two
        ' forms' menus in step.
        MAXSCREEN.Enabled = False
        DO_MAXSCREEN()
        If bMAXEDSCREEN = True Then NORMSCREEN.Enabled = True
        If bMAXEDSCREEN = True Then frmStreamer.NORMSCREEN.Enabled = True
        Me.WindowState = FormWindowState.Normal
        eval("MAX SCREEN SELECTED")

    End Sub

    Private Sub NORMSCREEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NORMSCREEN.Click
        On Error Resume Next

        ' Mirror of MAXSCREEN_Click. MAXSCREEN on both forms is re-enabled only once DO_NORMSCREEN
        ' has cleared bMAXEDSCREEN.
        NORMSCREEN.Enabled = False

        DO_NORMSCREEN()
        If bMAXEDSCREEN = False Then MAXSCREEN.Enabled = True
        If bMAXEDSCREEN = False Then frmStreamer.MAXSCREEN.Enabled = True
        Me.WindowState = FormWindowState.Normal

        eval("NORM SCREEN SELECTED")

    End Sub

    Private Sub DNSHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DNSHELP.Click
        ' Only OK opens the DNS setup instructions, in the default browser. Cancel or closing the
        ' box does nothing.
        If frmRegister.Visible = True Then frmRegister.Close()
        Select Case MsgBox("Having trouble getting the website pages to display in the browser? Meaning: the page or its content (pictures or video) does not display and it looks like somethng is wrong with your browser?" & vbCrLf & vbCrLf & "Well it just might be that YOUR Domain Name Server (DNS) provided by YOUR Internet Service Provider (ISP) is limiting your bandwidth or purposely keeping you from websites and content to cut their costs or trying to block you from certain sites that may have been put on their blacklist.  They do that by not resolving the Domain Name (like viooz.ac) to its actual physical IP address where the site is served." & vbCrLf & vbCrLf & "There is a way around this by using the TOTALLY FREE GOOGLE Domain Name Server instead of your ISP's DNS." & vbCrLf & vbCrLf & "Click OK to view the GOOGLE instructions for setting up your PC to use GOOGLE's DNS instead of your ISP's DNS", vbOKCancel)

            Case MsgBoxResult.Ok
                Process.Start("https://developers.google.com/speed/public-dns/docs/using#setup")
        End Select
    End Sub

    Private Sub ACTIVATELICENSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACTIVATELICENSE.Click
        frmRegister.Show()
    End Sub

    Private Sub GLOWGAZEEPISODES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLOWGAZEEPISODES.Click
        On Error Resume Next
        eval("Selected GLOWGAZEEPISODES")
        brwMain.Navigate("http://tvlinks.example/G2Glinks.aspx?e=foo&sPage=tv_PG1")
    End Sub

    Private Sub TVLANDEPISODES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVLANDEPISODES.Click
        On Error Resume Next
        eval("Selected tvland.com")
        ' Process.Start with a URL hands it to the shell, so this site opens in the user's default
        ' browser rather than in brwMain.
        Process.Start("http://www.tvland.com/full-episodes")
    End Sub

    Private Sub CBSEPISODES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSEPISODES.Click
        On Error Resume Next
        eval("Selected cbs.com")
        Process.Start("http://www.cbs.com/")
    End Sub

    Private Sub PRIMEWIRETV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRIMEWIRETV.Click
        On Error Resume Next
        eval("Selected PRIMEWIRE EPISODES")
        brwMain.Navigate("http://www.primewire.ag/?tv")
    End Sub

    Private Sub LEVIDIAEPISODES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LEVIDIAEPISODES.Click
        On Error Resume Next
        eval("Selected LEVIDIAEPISODES")
        brwMain.Navigate("http://www.levidia.ch/video-hosts.php?h=65&v=episodes")
    End Sub

    Private Sub VIOOZ2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VIOOZ2014.Click
        On Error Resume Next
        eval("Selected VIOOZ2014")
        brwMain.Navigate("http://viooz.ac/year/2014")
    End Sub

    Private Sub RANIERLAND2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RANIERLAND2014.Click
        On Error Resume Next
        eval("Selected RANIERLAND2014")
        brwMain.Navigate("http://www.movieland.example/?s=2014")
    End Sub

    Private Sub STAGEVUE2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STAGEVUE2014.Click
        On Error Resume Next
        eval("Selected STAGEVUE2014")
        brwMain.Navigate("http://stagevu.com/search?keywords=&tags=2014&submitter=&category=&minmin=90&minsec=00&maxmin=&maxsec=&minrating=&maxrating=&width=&height=&language=English")
    End Sub

    Private Sub G2G2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2G2014.Click
        On Error Resume Next
        eval("Selected G2G2014")
        brwMain.Navigate("http://g2g.fm/movies/")
    End Sub

    Private Sub VEEHD2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VEEHD2014.Click
        On Error Resume Next
        eval("Selected VEEHD2014")
        brwMain.Navigate("http://veehd.com/search?tag=2014&t=pop&page=1")
    End Sub

    Private Sub LEVIDIA2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LEVIDIA2014.Click
        On Error Resume Next
        eval("Selected LEVIDIA2014")
        brwMain.Navigate("http://www.levidia.ch/browse.php?nd=release&year=2014&v=movies")
    End Sub

    ''' <summary>
    ''' The preset pages are loaded into the embedded browser.
    ''' </summary>
    Private Sub PRESELECTED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRESELECTED.Click
        On Error Resume Next
        eval("Selected PRESELECTED Videos - MAIN")
        brwMain.Navigate("http://www.videolinks.example/Preselected.htm")
    End Sub

    Private Sub RANIERLAND_BROWSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RANIERLAND_BROWSE.Click
        On Error Resume Next

        eval("Selected RANIERLAND_BROWSE MOST RECENT")
        brwMain.Navigate("http://www.movieland.example/browse")
    End Sub

    Private Sub MOVIESITES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOVIESITES.Click
        ' This handler has no On Error statement, so a failure in eval or Navigate is not
        ' suppressed here.
        eval("Site Menu button clicked")
        brwMain.Navigate("http://www.videolinks.example/VideoSites.aspx")
    End Sub

    Private Sub btnSHOW_STREAMER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSHOW_STREAMER.Click

        ' The main window is minimized before the streamer is shown and restored, so the streamer
        ' ends up as the visible window.
        Me.WindowState = FormWindowState.Minimized
        frmStreamer.Show()
        frmStreamer.WindowState = FormWindowState.Normal

    End Sub

    Private Sub HULU_EPISODES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HULU_EPISODES.Click
        On Error Resume Next
        eval("Selected hulu.com")
        ' Opens in the external browser, like the other episode handlers that use Process.Start.
        Process.Start("http://hulu.com/")
    End Sub


    Private Sub REDDIT_GOOGLE_VIMEO_TV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REDDIT_GOOGLE_VIMEO_TV.Click
        ' Unlike the plain site handlers, this stores the address in sRedditPage and the menu
        ' caption in sPageTitle before navigating, so those shared fields describe the page just
        ' requested.
        eval(REDDIT_GOOGLE_VIMEO_TV.Text)
        sRedditPage = "http://www.reddit.com/r/fulltvshowsonvimeo/new/"
        sPageTitle = REDDIT_GOOGLE_VIMEO_TV.Text
        brwMain.Navigate(sRedditPage)
    End Sub

    Private Sub REDDIT_GOOGLE_DRIVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REDDIT_GOOGLE_DRIVE.Click
        ' Same pattern as the Vimeo TV item. It also shows the tip window, with Opacity set to 1
        ' so it is fully visible.
        eval(REDDIT_GOOGLE_DRIVE.Text)
        sRedditPage = "http://www.reddit.com/r/Fullmoviesonvimeo/"
        sPageTitle = REDDIT_GOOGLE_DRIVE.Text
        brwMain.Navigate(sRedditPage)

        fTip.Show()
        fTip.Opacity = 1
        fTip.Msg.Text = "Reddit Google Drive TIPS: Google Drive movies in this sub-reddit will contain more than one part. Click the 'COMMENTS' link for the Movie and look for the 'Part 1', 'Part 2' links etc. Check that ALL parts work before viewing !!"

    End Sub

    Private Sub G2G_LATEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2G_LATEST.Click
        On Error Resume Next
        eval(G2G_LATEST.Text)
        ' Loads the local STOPPED.htm first, and DoEvents lets the browser handle that navigation
        ' before the remote address replaces it. This halts whatever the previous page was
        ' playing.
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        My.Application.DoEvents()
        brwMain.Navigate("http://www.videolinks.example/G2Glinks.aspx?e=foo&sPage=mv_PG1")

    End Sub

    Private Sub PRIMEWIREAG_MOVIES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRIMEWIREAG_MOVIES.Click
        On Error Resume Next
        ' Same stop-then-load sequence as G2G_LATEST_Click, but with no eval call.
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        My.Application.DoEvents()
        brwMain.Navigate("http://primewire.ag/")
    End Sub

    Private Sub WOOTLY_MOVIES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WOOTLY_MOVIES.Click
        On Error Resume Next
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        My.Application.DoEvents()
        brwMain.Navigate("http://www.levidia.ch/video-hosts.php?h=65&v=movies")
    End Sub
    Private Sub PLAY_FACEBOOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLAY_FACEBOOK.Click
        ' Wrapper so the menu item and other code can share SHOW_FB.
        SHOW_FB()
    End Sub

    Private Sub SHOW_FB()
        On Error Resume Next
        ' The tip is skipped while bStartUp is true, so a call made during startup loads the page
        ' without the pop-up.
        If bStartUp = False Then
            fTip.Show()
            fTip.Opacity = 1
            fTip.Msg.Text = "To Record Movies or Download Youtube videos on this page click the LINK to the movie NOT the MOVIE PLAYER'S PLAY BUTTON. A LOGIN to FACEBOOK IS NOT REQUIRED.  TO SHARE OR REQUEST A MOVIE click 'SHARE A VIDEO' and Login to Facebook."
        End If
        eval(PLAY_FACEBOOK.Text)
        brwMain.Navigate("https://www.social.example/MoviePage")
        ' ShowSelectedVideo runs right after Navigate is issued. Navigate is asynchronous, so the
        ' page may not have loaded yet at that point.
        ShowSelectedVideo()
    End Sub

    Private Sub SHARE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHARE.Click
        eval("Share A Video external browser on FACEBOOK")
        ' Opens the page in the default browser, minimizes this form and raises the tip window
        ' over it.
        Process.Start("https://www.social.example/MoviePage")
        Me.WindowState = FormWindowState.Minimized
        fTip.Show()
        fTip.Msg.Text = "You are viewing https://social.example/MoviePage in YOUR browser. REQUEST OR SHARE DIRECT FULL MOVIE LINKS HERE. Please SHARE from 'SUGGESTED SITES' used in this program or Google Drive publicly shared movie links. DO NOT SHARE PORNOGRAPHY. IT WILL BE REMOVED."
        fTip.Opacity = 1
    End Sub

    Private Sub RECORD_MAIN_VID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RECORD_MAIN_VID.Click
        ' Only Yes moves the page. No leaves both browsers untouched.
        Select Case MsgBox("Move a Main Page to the Streamer" & vbCrLf & vbCrLf & "Sometimes you run into video on the MAIN page that you wish to RECORD, BUT the controls to record are on the Streamer Window. Note: With this option the Main page will be stopped and the page will be reloaded in the Streamer. This can also be accomplished by dragging a VIDEO LINK on the MAIN page to 'Catch A Movie' which will open the link in the Streamer Window and NOT stop the MAIN Page." & vbCrLf & vbCrLf & "To MOVE the MAIN Page to the Streamer to record videos from that page or site click YES or click NO to Cancel this option.", vbYesNo)
            Case MsgBoxResult.Yes
                ' A recording that is kept leaves the main page as it is.
                If bIsRipping() = True Then Exit Sub
                ' The URL is captured before STOPPED.htm replaces it. Reading brwMain.Url after
                ' that navigation would give the streamer the local stop page instead.
                Dim sMainUrl As String = brwMain.Url.ToString
                brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
                Me.WindowState = FormWindowState.Minimized
                My.Application.DoEvents()
                With frmStreamer
                    ' The streamer is closed and messages are pumped before it is reopened, so it
                    ' starts fresh. Its recording label, scroll bars and bottom panel are set up,
                    ' and Timer1 is turned off. The saved URL is loaded last, once the window is
                    ' visible and active.
                    .CloseStreamer()
                    My.Application.DoEvents()
                    .Show()
                    .pnlStreamerBottom.Visible = True
                    .brwFlv.ScrollBarsEnabled = True

                    .lblRecStatus.DisplayStyle = ToolStripItemDisplayStyle.Image
                    .lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM"
                    .lblRecStatus.ToolTipText = ""
                    .lblRecStatus.Visible = True
                    .Timer1.Enabled = False
                    .WindowState = FormWindowState.Normal
                    .Activate()
                    .brwFlv.Navigate(sMainUrl)
                End With
        End Select
    End Sub

    Private Sub MOVIE_OF_THE_WEEK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOVIE_OF_THE_WEEK.Click
        ' Navigate is issued before eval and ShowSelectedVideo, the same order as SHOW_FB.
        brwMain.Navigate("http://videolinks.example/MovieOfTheWeek.htm")
        eval("Clicked Movie Of The Week")
        ShowSelectedVideo()
    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        On Error Resume Next
        ' Only the YouTube browser is reset here. brwMain is left alone.
        brwYouTube.Navigate("http://www.youtube.com/")
    End Sub

    Private Sub btnProxFreeYT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProxFreeYT.Click
        On Error Resume Next
        ' UCase followed by a binary compare makes this a case-insensitive check that the host
        ' name appears anywhere in the URL. Nothing happens while bIsRipping reports an active
        ' recording.
        If bIsRipping() = True Then Exit Sub
        If InStr(UCase(brwYouTube.Url.ToString), "YOUTUBE.COM", CompareMethod.Binary) = 0 Then
            MsgBox("You must be viewing a Youtube link to use ProxFree!")
            Exit Sub
        End If
        ViewInProxFree()

    End Sub

    Private Sub ViewInProxFree()
        On Error Resume Next
        ' The recording check is repeated here, so callers other than btnProxFreeYT_Click are also
        ' blocked during a recording.
        If bIsRipping() = True Then Exit Sub
        Select Case MsgBox("Click YES to open the current Youtube location at PROXFREE.com in the Streamer.  PROXFREE BLOCKS ADS IN YOUTUBE VIDEOS.  You can use Proxfree to browse and view Youtube videos. Also, with Proxfree, Youtube videos that are BLOCKED in Your country can be played and you can also RECORD them in the streamer.  NOTE: Selecting Yes will close the YouTube link here and open the Link in PROXFREE in the Streamer where you can stream / record it.", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ' brwMain loads the proxy page, and DoEvents starts that load. The modal message
                ' box then holds execution until the user clicks OK, which gives the page time to
                ' finish before the field is filled.
                brwMain.Navigate("http://www.proxfree.com/youtube-proxy.php")
                My.Application.DoEvents()
                MsgBox("After ProxFree.com opens, click OK." & vbCrLf & vbCrLf & "1) The Youtube Link you were viewing: " & brwYouTube.Url.ToString & " will be automatically inserted into the ProxFree textbox on the loaded Proxfree.com page. This will allow you to view and record videos, if you wish, using ProxFree." & vbCrLf & vbCrLf & "2) Also, On the ProxFree page, check that a PROXY server that will work for you has been selected for your country and location." & vbCrLf & vbCrLf & "3) And finally, click the BLUE PROXFREE BUTTON on the page to open the Youtube link you were viewing using ProxFree.com." & vbCrLf & vbCrLf & "TIP: If PROXFREE does not connect (ie.. YouTube does NOT open) Select a different country and server from the drop down lists and click the PROXFREE button again.", MsgBoxStyle.Exclamation)
                Dim URLField As HtmlElement
                ' With start 1 and count -1, Replace changes every case-sensitive "https" in the
                ' string to "http", not just the scheme. A URL starting "https" therefore begins
                ' "http" afterwards.
                Dim StreamerUrl As String = Replace(brwYouTube.Url.ToString, "https", "http", 1, -1, CompareMethod.Binary)
                ' The field is looked up by the id "get" in the streamer browser's document. If it
                ' is not found, URLField is Nothing, and the assignment error is skipped by On
                ' Error Resume Next.
                URLField = frmStreamer.brwFlv.Document.GetElementById("get")
                URLField.InnerText = StreamerUrl
                ' brwYouTube is moved away only after its URL has been read and copied.
                brwYouTube.Navigate("http://www.reddit.com/r/fullmoviesonyoutube/new/")
        End Select
    End Sub

    Private Sub bProxFreeGeneral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bProxFreeGeneral.Click
        On Error Resume Next
        If bIsRipping() = True Then Exit Sub
        ' The message box is modal, so the instructions stay up while the page loads behind them.
        brwMain.Navigate("http://www.proxfree.com/")
        MsgBox("After ProxFree.com opens, On the ProxFree page, check that the nearest server to you is selected for your country and location. Select the site you want and then select a video to stream and record from the site." & vbCrLf & vbCrLf & "TIP: If PROXFREE does not connect (ie.. Site selected does NOT open) Select a different country and server from the drop down lists and click the PROXFREE button again.", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub r_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r.Tick
        On Error Resume Next
        ' Every tick disables the YouTube download button, stops a g2g.fm page in brwMain, and
        ' closes the streamer, catch, downloader and convert windows if they are open. The colon
        ' keeps CancelRip and frmStreamer.Close together on the single-line If, so both run only
        ' when the streamer is visible.
        btnYTAddDownloadButton.Enabled = False
        If InStr(brwMain.Url.ToString, "g2g.fm", CompareMethod.Binary) > 0 Then brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        If frmStreamer.Visible = True Then CancelRip() : frmStreamer.Close()
        If frmCatch.Visible = True Then frmCatch.Close()
        If frmDownloader.Visible = True Then frmDownloader.Close()
        If frmConvert.Visible = True Then frmConvert.Close()
        If frmRegister.Visible = False Then
            ' While frmRegister is hidden, ticks 1 to 30 raise f from 0 to 30 and leave the form
            ' enabled. Tick 31 sees f >= 30, disables the form, shows the registration and tip
            ' windows, and resets f. Counting starts again only after the registration window is
            ' hidden.
            If f >= 30 Then
                Me.Enabled = False
                frmRegister.Show()
                fTip.Show()
                fTip.Msg.Text = "Your FREE FULL Trial of braneDor Desktop has ended. Make sure the license you copy and paste into the textbox is correct and then click Activate License. If the License Registration window appears AFTER you activate your license and re-start the program, check for errors in the license you entered, correct them, and Activate the License again."
                fTip.Opacity = 1
                f = 0
            Else
                Me.Enabled = True
                f = f + 1
            End If
        Else
            If frmRegister.Visible = False Then
                Me.Enabled = False
                frmRegister.Show()
            End If

        End If

    End Sub

    Private Sub GOOGLE_SEARCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GOOGLE_SEARCH.Click
        frmGoogleSearch.Show()
    End Sub


    Private Sub SHUSH_MOVIES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHUSH_MOVIES.Click
        On Error Resume Next
        eval(SHUSH_MOVIES.Text)
        ' Same stop-then-load sequence as the other site handlers. The shows and reality variants
        ' below have no On Error statement, so their failures are not suppressed.
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        My.Application.DoEvents()
        brwMain.Navigate("http://www.shush.se/index.php?movies")
    End Sub
    Private Sub SHUSH_TV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHUSH_TV.Click
        eval(SHUSH_TV.Text)
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        My.Application.DoEvents()
        brwMain.Navigate("http://www.shush.se/index.php?shows")
    End Sub
    Private Sub SHUSH_REALITY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHUSH_REALITY.Click
        eval(SHUSH_REALITY.Text)
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        My.Application.DoEvents()
        brwMain.Navigate("http://www.shush.se/index.php?reality")
    End Sub
    Private Sub REDDIT_YT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REDDIT_YT.Click
    End Sub


End Class
