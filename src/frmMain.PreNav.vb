' PreNav decides what happens to a link before the main browser follows it, testing the link text
' against fixed substring lists in a fixed order where the first match wins. Ad and script links
' are counted in BLOCKEDCNT and refused. YouTube pages, Google Drive files and listed video hosts
' are opened in other windows. A few sites are left to the main browser. The fields carry state
' between calls: part and sG2GMovieId remember which part of a multi-part g2g.fm video was picked,
' for the Google Drive prompt. bGoBack is set when a google.com/url redirect is let through and is
' used up the next time a video host opens in frmStreamer. The function returns True for links it
' blocked or handled itself, and False for links it leaves alone, including the case where no rule
' matches.
Partial Public Class frmMain
    Inherits Form

    Dim part As String
    Dim sG2GMovieId As String
    Dim bGoBack As Boolean

    Public Function PreNav(ByVal sLink) As Boolean

        ' A failing line, such as a call on a browser with no loaded document, is skipped and the
        ' function carries on with the next statement instead of stopping.
        On Error Resume Next

        ' Every ad block below follows the same pattern: it adds one to BLOCKEDCNT and returns
        ' True. A link is counted only once, by the first block it matches, because each block
        ' exits.
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "s.ad") > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function

        End If


        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "clkoffers.com") > 0 Or InStr(sLink, "clk1007") > 0 Or _
        InStr(sLink, "ad.zog") > 0 Or InStr(sLink, "playreplay") > 0 Or InStr(sLink, "propeller") > 0 Or InStr(sLink, "rhtag.com") > 0 Or InStr(sLink, "clkdeals.com") > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function

        End If


        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "ads.traffic") > 0 Or InStr(sLink, "ads2.content") > 0 Or InStr(sLink, "clkdeals.com") > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function

        End If


        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "creative.wwwpromoter.com") > 0 Or InStr(sLink, "adshost2") > 0 Or _
        InStr(sLink, "zedo.com") > 0 Or InStr(sLink, "twitter.com") > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function
        End If


        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "rhtag.com/adServe") > 0 Or InStr(sLink, "adshost2") > 0 Or InStr(sLink, "addthis.com") > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function

        End If

        '--------------------------------------------------------------
        'generic filter... remove any links with javascript in them, since we do not want popups or ads that way - many false ads are missed without this

        If InStr(sLink, "javascript") > 0 Then

            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function
        End If


        ' "ads." matches anywhere in the text, so a host such as "downloads.example" is refused
        ' here too. "about:blank" is refused both here and in the case-insensitive check below.
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "ads.") > 0 Or InStr(sLink, "about:blank") > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function
        End If


        If InStr(sLink, "smart_ad") > 0 Or InStr(sLink, "ads.integral") > 0 Or InStr(sLink, "ads.myadsrv04.com") > 0 Or _
            InStr(sLink, "clkrev.com") > 0 Or InStr(sLink, "s.ad129m.com") > 0 Or InStr(sLink, "s.ad120m.com") > 0 Or _
            InStr(sLink, "ads.cdnrl.com") > 0 Then

            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function
        End If



        ' UCase on both sides makes this match ignore letter case, whatever the project's text
        ' comparison setting is.
        If InStr(UCase(sLink), UCase("syndication.exoclick.com")) > 0 Or InStr(UCase(sLink), UCase("cdn.adsrv")) > 0 Or InStr(UCase(sLink), UCase("about:blank")) > 0 Then
            BLOCKEDCNT = BLOCKEDCNT + 1
            PreNav = True
            Exit Function

        End If


        '-----------------------------------------------------------BYPASS SITES AND GOOGLE DRIVE VIDEOS

        If (InStr(UCase(sLink), UCase("youtube.com")) > 0 Or InStr(UCase(sLink), UCase("youtu.be")) > 0) And (InStr(UCase(sLink), UCase("/embed/")) = 0) Then

            gotoYoutube()
            brwYouTube.Navigate(sLink)
            PreNav = True

            Exit Function

        End If


        ' A URL that is an empty string equals Nothing in a VB string comparison, so an empty
        ' address skips all of the page-dependent checks below.
        Select Case brwMain.Url.ToString()
            Case Nothing

            Case Else
                ' Part tracking runs only while the main browser shows a g2g.fm page and the link
                ' points at one of its part pages. It updates state but never ends the function.
                If InStr(brwMain.Url.ToString(), "g2g.fm") > 0 Then

                    If InStr(sLink, "pasmov") > 0 Or InStr(sLink, "lahimlnhgpdhm/htghl/") > 0 Then

                        If InStr(sLink, "g2gmov=") > 0 Then

                            ' sG2GMovieId keeps everything after the first "=", and later part links
                            ' are compared against it. For example, "...?g2gmov=abc" stores "abc"
                            ' and sets part to "I".
                            sG2GMovieId = Mid(sLink, InStr(sLink, "=") + 1)
                            part = "I"
                        Else
                            ' This takes the last 5 characters of the link once sG2GMovieId is
                            ' removed. If the first of them is a digit, that digit is the part:
                            ' "2" becomes "II" and "3" becomes "III", but other digits such as "4"
                            ' stay as digits.
                            part = Mid(Replace(sLink, sG2GMovieId, ""), Len(Replace(sLink, sG2GMovieId, "")) - 4)
                            If IsNumeric(Mid(part, 1, 1)) Then
                                part = Mid(part, 1, 1)
                                If part = "2" Then part = "II"
                                If part = "3" Then part = "III"
                            Else
                                part = "I"
                            End If
                        End If
                    End If
                End If


                '--------------===============GOOGLE SITES---------=================================================

                If InStr(1, sLink, "drive.google.com/file/") > 0 Or InStr(1, sLink, "drive.google.com/folderview") > 0 Or InStr(1, sLink, "docs.google.com/file/d/") > 0 Then

                    ' While a rip is in progress, the link is dropped without any prompt.
                    If bIsRipping() Then Return True

                    ' While g1gPopTmr runs, frmRegister is shown instead of the Drive prompt, so
                    ' the timer's message can appear only once at a time.
                    If Not g1gPopTmr.Enabled Then    'allow only 1 pop from g1g tmr msg box

                        If InStr(brwMain.Url.ToString(), "g2g") > 0 Then brwMain.Document.Window.ScrollTo(0, 500)

                        ' fGoogleLinks rewrites the link, and the result is parked in the Stream
                        ' button's Tag, where frmGoogleDrive can read it when that button is
                        ' clicked.
                        sLink = fGoogleLinks(sLink)

                        With frmGoogleDrive
                            .btnStream.Tag = sLink
                            Beep()
                            ' On g2g pages the prompt is modeless, with a tip beside it.
                            ' Non-episode pages name the part worked out above. For any other page
                            ' the prompt is modal, and ShowDialog waits until it is closed.
                            If InStr(brwMain.Url.ToString(), "g2g") > 0 Then
                                If InStr(brwMain.Url.ToString(), "Episode") > 0 Then
                                    .lMsg.Text = "CLICK AN OPTION"
                                    fTip.Show()
                                    fTip.Msg.Text = "CLICK the STREAM / DOWNLOAD button to open this Google Drive video in your browser."
                                    fTip.Opacity = 1
                                Else
                                    .lMsg.Text = "G2G VIDEO - PART " & part & " - SELECTED"
                                    fTip.Show()
                                    fTip.Msg.Text = "PART " & part & " WAS SELECTED !! from this multi-part G2G video.  CLICK the STREAM / DOWNLOAD button to open this part of this Google Drive video in your browser.  IMPORTANT !!! TO GET ADDITIONAL PARTS OF THE VIDEO, MINIMIZE YOUR BROWSER, AND THEN CLICK THE 'PART XX' BUTTON ON THE G2G VIDEO DESCRIPTION OF THIS PROGRAM."
                                    fTip.Opacity = 1
                                End If
                                .Show()
                                .Refresh()
                            Else
                                .lMsg.Text = "CLICK AN OPTION NOW !"
                                .ShowDialog()
                            End If
                        End With
                    Else
                        frmRegister.Show()
                    End If

                    PreNav = True
                    Exit Function

                End If


                If InStr(sLink, "hulu.com") > 0 Or InStr(sLink, "cbs.com") > 0 Or InStr(sLink, "crackle.com") > 0 Or InStr(sLink, "tvland.com") > 0 Then

                    eval("Hulu or tvland opened in external browser")
                    If ("" & sLink).StartsWith("http://", StringComparison.OrdinalIgnoreCase) Or ("" & sLink).StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                        Process.Start("" & sLink & "")
                    End If
                    PreNav = True
                    Exit Function

                End If


                ' Every link that gets this far on a loaded page hides the streamer's all-pages
                ' scroll bar.
                frmStreamer.brw_ScrollBar.Visible = False 'hide all pages scroll bar for singles


                ' The colons and line continuations keep the three statements on one logical
                ' single-line If, so the tip is filled and shown only for matching links.
                If InStr(1, sLink, "levidia.ch") > 0 Then fTip.Show() : _
                        fTip.Msg.Text = "CLICK HERE TO CLOSE TIP. When viewing videos on Levidia:  Stick with WOOTLY, VEEHD OR STAGEVUE for BEST viewing. To get better video quality change your 'Screen Resolution' to 1920 X 1080." : _
                        fTip.Opacity = 1

                If InStr(sLink, "primewire.ag/watch") > 0 Then fTip.Show() : _
                        fTip.Msg.Text = "SELECT:  MOVSHARE, NOSVIDEO, SHARESIX, FILENUKE, THEVIDEO.ME, BESTREAMS, NOWVIDEO, UPLOADC, YOUTUBE or ZAALA from the PRIMEWIRE.AG 'Version' site List to view the video.  The others may not work for you. FOLLOW 'CONTINUE' AND 'FREE' PROMPTS. CLOSE ADS (CLICK X) WHERE POSSIBLE. USE FULL SCREEN VIDEO." : _
                        fTip.Opacity = 1

        End Select

        ' When the current page text holds a logout link, a veehd link that is neither a video nor
        ' a search is swallowed with True.
        If InStr(sLink, "veehd") > 0 Then

            If InStr(theBrowser.DocumentText, "dashboard?logout=1") > 0 And InStr(sLink, "/video/") = 0 And InStr(sLink, "/search?") = 0 Then PreNav = True : Exit Function

        End If

        Dim intRedTube As Integer
        Dim bRedtubeVideo As Boolean
        If InStr(sLink, "redtube.com/") > 0 Then
            ' The check starts right after the first "com/". For "redtube.com/123", "com/" is at 9,
            ' so the text from 13 ("123") must be numeric.
            intRedTube = InStr(1, sLink, "com/") + 4
            If IsNumeric(Mid(sLink, intRedTube)) Then bRedtubeVideo = True
        End If


        ' In VB, And binds tighter than Or. So "viooz.ac/ And .html And not img-banner.html" is
        ' one term, and so is "rainiertamayo.com/ And .html". Every other substring alone is
        ' enough to open the streamer.
        If InStr(1, sLink, "levidia.ch/gateway.php?url=") > 0 Or bRedtubeVideo = True Or _
        InStr(1, sLink, "viooz.ac/") > 0 And InStr(sLink, ".html") > 0 And InStr(sLink, "img-banner.html") = 0 Or _
        InStr(1, sLink, "rainiertamayo.com/") > 0 And InStr(sLink, ".html") > 0 Or InStr(1, sLink, "shush.se/index.php?id=") > 0 Or InStr(1, sLink, "primewire.ag/external.php") > 0 Or _
        InStr(1, sLink, "vimeo.com") > 0 Or InStr(1, sLink, "proxfree.com") > 0 Or InStr(1, sLink, "crackle.com") > 0 Or _
        InStr(sLink, "ftubef.com") > 0 Or InStr(sLink, "dailymotion.com") > 0 Or InStr(sLink, "megashare.ca/watch-") > 0 Or _
        InStr(1, UCase(sLink), UCase("stagevu.com/video/")) > 0 Or InStr(1, sLink, "docs.google.com/file/") > 0 Or InStr(1, sLink, "drive.google.com/file/") > 0 Or _
        InStr(1, UCase(sLink), UCase("t.co/")) > 0 Or InStr(sLink, "video.google.com/get_player?") > 0 Or InStr(sLink, "sockshare.com/file/") > 0 Or _
        InStr(sLink, "sockshare.com/mobile/file/") > 0 Or InStr(1, sLink, "alluc.to") > 0 Or InStr(sLink, "videobash.com") > 0 Or InStr(1, sLink, "http://veehd.com/video/") > 0 _
        Then

            ' A running rip makes the function return True without opening anything.
            If bIsRipping() Then Return True


            ' The main form is minimized, and DoEvents lets it repaint before frmStreamer is reset
            ' and shown in its place.
            WindowState = FormWindowState.Minimized

            My.Application.DoEvents()

            With frmStreamer
                ' CloseStreamer runs before Show so that the previous stream is shut before this
                ' link is loaded.
                .CloseStreamer()
                My.Application.DoEvents()
                .Show()
                .Height = 700
                .TopMost = False
                .pnlStreamerBottom.Visible = False
                .brwFlv.ScrollBarsEnabled = True
                .lblRecStatus.DisplayStyle = ToolStripItemDisplayStyle.Image

                .lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM"
                .lblRecStatus.ToolTipText = ""
                .lblRecStatus.Visible = True
                .Timer1.Enabled = False
                .WindowState = FormWindowState.Normal
                .Activate()
                ' For example, "levidia.ch/gateway.php?url=x" becomes
                ' "levidia.ch/direct.php?url=x". Replace changes every "gateway" in the link.
                If InStr(sLink, "levidia.ch/gateway.php?url=") > 0 Then sLink = Replace(sLink, "gateway", "direct")

                ' When the main browser sits on a facebook.com link-redirect page, it steps back
                ' off that page.
                If InStr(brwMain.Url.ToString(), "facebook.com/l.php?u=http") > 0 Then brwMain.GoBack()

                If InStr(sLink, "viooz") > 0 Then fTip.Show() : fTip.Opacity = 1 : _
                    fTip.Msg.Text = "ABOUT VIOOZ: 'HDSTREAM' is an ad, 'NETU' DOES NOT RECORD, (Select another movie source). NOTE: If a video is playing and you want to change to a different movie source, click 'RELOAD' and then select a NEW video source or videos will play on top of each other (an issue with Viooz). If an AD cannot be closed, view the video in FULLSCREEN. Allow 1 min for videos to start."

                If InStr(sLink, "docs.google.com/file/") > 0 Or InStr(sLink, "video.google.com/get_player?") > 0 Then


                    .brwFlv.ScrollBarsEnabled = False

                    .brwFlv.Document.Body.Style = "overflow:hidden"

                End If


                ' Any running ddmservice process is ended before the new stream loads.
                If bProcIsRunning("ddmservice") Then killProc("ddmservice")

                .brwFlv.Navigate(sLink)
            End With


            ' This consumes the flag set by a google.com/url link that an earlier call let
            ' through.
            If bGoBack Then theBrowser.GoBack() : bGoBack = False

            ' The levidia test sees the link after the gateway-to-direct rewrite above, so gateway
            ' links are maximized too.
            If ((InStr(1, sLink, "levidia.ch/direct.php?url=") > 0) Or (InStr(1, sLink, "dailymotion.com") > 0) Or (InStr(1, sLink, "crackle.com") > 0)) Then
                With frmStreamer
                    .WindowState = FormWindowState.Maximized
                End With

            End If

            ' On g2g.fm with an https Google Docs link, the message box appears and the function
            ' does not exit. The link then matches "docs.google.com/file/" in the bypass list
            ' below and returns False.
            If InStr(1, brwMain.Url.ToString, "g2g.fm") > 0 And InStr(sLink, "https://docs.google.com/file/d/") > 0 Then
                MsgBox("hello")
            Else
                PreNav = True

                Exit Function
            End If

        End If


        '----------------------------------------------BYPASS STUFF

        If InStr(1, sLink, "levidia.ch") > 0 Or InStr(1, sLink, "g2g.fm") > 0 Or InStr(1, sLink, "rainiertamayo.com") > 0 Or _
        InStr(1, sLink, "ftubef.com") > 0 Or InStr(1, sLink, "playnrip.com") > 0 Or InStr(1, sLink, "facebook.com") > 0 Or _
        InStr(1, UCase(sLink), UCase("stagevu.com")) > 0 Or InStr(1, sLink, "docs.google.com/file/") > 0 Or _
             InStr(1, sLink, "video.google.com/get_player?") > 0 Or InStr(1, sLink, "sockshare.com/file/") > 0 Or InStr(1, sLink, "putlocker.com/file/") > 0 Or InStr(1, sLink, "videobash.com") > 0 Or InStr(1, sLink, "vimeo.com") > 0 _
                Or InStr(1, sLink, "youtu.be") > 0 Or InStr(1, sLink, "youtube.com") > 0 Or InStr(1, sLink, "viooz.ac") > 0 Or InStr(1, sLink, "primewire.ag") > 0 Or InStr(1, UCase(sLink), UCase("redtube.com")) > 0 Or InStr(1, UCase(sLink), UCase("RedditLinks")) > 0 Or InStr(1, sLink, "veehd.com") > 0 Then

            ' A google.com/url redirect is allowed through, and bGoBack makes the next streamer
            ' launch step theBrowser back one page.
            If (InStr(1, UCase(sLink), UCase("google.com/url")) > 0) Then
                bGoBack = True
            End If

            bUserSiteEntered = False
            Return False
        End If


        ' After a site entered by the user, any link not caught above is opened in frmStreamer
        ' with the recording controls. When the flag is False the function ends here and returns
        ' False.
        If bUserSiteEntered Then

            ' The same rip guard applies here: while ripping, the link is dropped with True.
            If bIsRipping() Then Return True

            If frmResponse.Visible Then
                frmResponse.Close()
            End If

            WindowState = FormWindowState.Minimized 'minimize main form to display stream form

            My.Application.DoEvents()

            With frmStreamer
                .Show()
                .pnlStreamerBottom.Visible = True
                .Height = 700
                .TopMost = False
                .pnlStreamerBottom.Visible = True
                .brwFlv.ScrollBarsEnabled = True
                .lblRecStatus.DisplayStyle = ToolStripItemDisplayStyle.Image

                .lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM"
                .lblRecStatus.Visible = True
                .lblRecStatus.ToolTipText = ""
                .Timer1.Enabled = False
                ' ShowCancelNav receives the link before the streamer browser starts loading it.
                ShowCancelNav(sLink)
                .brwFlv.Navigate(sLink)
                .WindowState = FormWindowState.Normal
            End With

            PreNav = True

        End If

    End Function
End Class
