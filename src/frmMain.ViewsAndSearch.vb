' Switches the main form between its content panels and runs a film-title search across several
' result browsers at once. Each view method hides and undocks the other top-level panels, then
' docks its own with DockStyle.Fill. It also points theBrowserTOZOOM at the browser that later
' zoom and link-saving actions should use. A title in cboSearch, either typed or taken from a page
' loaded in brwFilmSearch, feeds SearchAllHosts, which sends Google queries to five result
' browsers in one call. HideSearchPanels then lets each Show button reveal exactly one result
' panel, and AddLinkToQueue keeps a saved-link list as a text file plus an HTML page rebuilt from
' it.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each hidden panel also has its Dock reset to None, a pattern every view switch here follows,
    ''' so a panel holds DockStyle.Fill only while it is the visible one.
    ''' </summary>
    Public Sub ShowMoviesAndTV()
        ' Any failing step is skipped and the remaining visibility changes still run; the same
        ' holds in every handler here that starts with this statement.
        On Error Resume Next

        ' theBrowser names the browser that shared playback code acts on; this view sets it back
        ' to brwMain, while the search path in btnSearchALLHosts_Click sets it to brwVeeHDSearch.
        theBrowser = brwMain
        ' Closes the help notes window that the search view may have left open, since it belongs
        ' to that view.
        If frmNOTES.Visible Then frmNOTES.Close()
        BACKTOSUPPORT.Visible = True
        btnSearchStreamAndRecord.Visible = False
        YOUTUBE.Visible = False
        pnlYouTube.Dock = DockStyle.None : pnlYouTube.Visible = False
        pnlSearchALLHosts.Dock = DockStyle.None : pnlSearchALLHosts.Visible = False
        pnlVideoStream.Visible = False : pnlVideoStream.Dock = DockStyle.None

        ' BringToFront raises this panel to the top of the z-order so it covers any sibling
        ' control that is still visible.
        pnlMovies_and_TV.Visible = True : pnlMovies_and_TV.Dock = DockStyle.Fill
        pnlMovies_and_TV.BringToFront()
        ' The tip window appears only while bAppTips is set, and its text is overwritten on every
        ' switch.
        If bAppTips Then
            fTip.Show()
            fTip.Msg.Text = "TIPS: Movies selected from Levidia.ch.  Scroll horizontally (NetFlix/Metro style) with the horizontal scrollbar or hover the mouse over the blue end bars.  Wootly MP4s, Putlocker, Sockshare, StageVU and VeeHD are shown (RECOMMENDED hosts) in each row (50/pg). Use the dropdown Page buttons to select additional pages. The Levidia Site is shown to search / play / record movies."
        End If

    End Sub
    ''' <summary>
    ''' Unlike ShowMoviesAndTV it leaves theBrowser unchanged and only points theBrowserTOZOOM at
    ''' brwYouTube, so playback code keeps using whichever browser was active before.
    ''' </summary>
    Public Sub gotoYoutube()
        On Error Resume Next
        YOUTUBE.Visible = False
        btnSearchStreamAndRecord.Visible = False
        BACKTOSUPPORT.Visible = True

        eval("Selected YOUTUBE Downloader Feature")
        pnlMovies_and_TV.Visible = False
        pnlVideoStream.Visible = False
        pnlSearchALLHosts.Visible = False : pnlSearchALLHosts.Dock = DockStyle.None
        pnlMovies_and_TV.Dock = DockStyle.None : pnlVideoStream.Dock = DockStyle.None

        pnlYouTube.Visible = True : pnlYouTube.Dock = DockStyle.Fill
        BraneDorOnline_Toolstrip.Visible = True
        If bAppTips Then
            fTip.Show()
            fTip.Msg.Text = "YouTube TIPS: Watch / Listen to MUSIC videos while you search for movies or recording a movie. When you PLAY a video, look for the video 'DOWNLOAD' button next to the Youtube 'LIKE' Button.  With the File Type Converter, your downloaded MUSIC videos can be converted to MP3s (music only) or other types of video.  Burn to a CD to play in your car, phone memory device, or whatever !!"
        End If
        ' DoEvents processes pending window messages so the panel swap is laid out and painted
        ' before the method returns.
        My.Application.DoEvents()
        theBrowserTOZOOM = brwYouTube
    End Sub

    ''' <summary>
    ''' Opens the search view and picks one of two paths by the exact text of cboSearch: the
    ''' placeholder shows the wiki panel with a help note, and any other text runs SearchAllHosts at
    ''' once with the first result panel showing.
    ''' </summary>
    Private Sub btnSearchALLHosts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchAllHosts.Click
        On Error Resume Next
        btnSearchStreamAndRecord.Visible = False
        YOUTUBE.Visible = False
        BACKTOSUPPORT.Visible = True
        eval("Selected Wiki Search and Play")
        ' A doubled ampersand is needed because a single one in Windows Forms label text marks a
        ' keyboard mnemonic instead of being drawn.
        WikiPnlTitle.Text = "Wiki Search && Play" ' wiki title
        btnWiki.Text = "Find a Film" ' high right side wiki
        cboSearch.Visible = True ' wiki search text box
        btnVidSearch.Visible = True ' wiki search button
        btnWikiHelpVid.Visible = True ' wiki search HELP VIDEO button
        WIKI_INSTRUCT.Text = "Enter a Film Title - click Search --  OR -- Click  'Find a Film Title'  - using a Wiki Search method click a film title Link  - View Results"
        ' InStr returns 0 when the text is absent, so each test is a substring check; the film
        ' browser is reset to the help page only when it is on the local stopped page or on a page
        ' left by btnYIDIO_Movies_TV_SearchAndPlay_Click, keeping any other page the user reached.
        If InStr(brwFilmSearch.Url.ToString, "STOPPED.htm") > 0 Or InStr(brwFilmSearch.Url.ToString, "yidio") > 0 Then
            brwFilmSearch.Navigate("http://www.fenlevo.com/WikiSearchandPlayHelp.html")
        End If
        pnlYouTube.Dock = DockStyle.None : pnlYouTube.Visible = False
        pnlMovies_and_TV.Visible = False
        pnlVideoStream.Visible = False
        pnlSearchALLHosts.Visible = True : pnlSearchALLHosts.Dock = DockStyle.Fill

        ' Only the exact placeholder string selects the wiki path; any other text, a blank box
        ' included, goes to the else branch and is searched.
        If cboSearch.Text = "Enter a Film Title" Then
            pnlWikiSearch.Visible = True
            pnlWikiSearch.Dock = DockStyle.Fill
            frmNOTES.lblHelpNotes.Text = "This search tool allows you to Search ALL Supported Sites at the same time using Google's powerful site search.  Videos found are played in the Streamer && Recorder and recorded when possible when Auto Video Record is:ON.  The EASIEST way to find a FILM (Movie or TV Show) is to click 'Find A Film Title'.  This will display a Wiki to find MOVIE TITLED LINKS by Year or Letter. To PUT the FILM TITLE in the 'Enter a Film Title' Search Box, CLICK a FILM TITLED LINK. Then CLICK the Search Button.  Or, Type or copy and paste in a title.  Click VeeHD, StageVU, or Levidia, etc  to view search results and play. (Close X when ready)"
            frmNOTES.lblHelpTitle.Text = "Search For Videos"
            frmNOTES.Show()
            theBrowserTOZOOM = brwFilmSearch
        Else
            ' Result panels are hidden first so pnlVeeHDSearch ends up the only visible one, and
            ' theBrowser is switched to its browser before the queries are sent.
            HideSearchPanels()
            theBrowser = brwVeeHDSearch
            pnlVeeHDSearch.Visible = True : pnlVeeHDSearch.Dock = DockStyle.Fill
            SearchAllHosts()
            theBrowserTOZOOM = brwVeeHDSearch
        End If

    End Sub

    ''' <summary>
    ''' Navigate returns before a page loads, so the five queries load side by side. With no error
    ''' handler here, an exception propagates to the caller's On Error Resume Next, which resumes
    ''' after the call, so the later navigations and button reveals in this method are skipped.
    ''' </summary>
    Sub SearchAllHosts()
        ' The general-web query uses the raw title inside a phrase and skips FilteredName; for
        ' example "Alien" becomes "Watch Alien online", encoded as Watch+Alien+online.
        Dim sSearchName As String = "Watch " & cboSearch.Text & " online"
        ' The site-restricted queries use the filtered, trimmed title, URL-encoded with spaces turned
        ' into "+". For example, "The Thing" is sent as "The+Thing" followed by the site filter.
        brwVeeHDSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:veehd.com")
        ' The site filter is appended after encoding so its colon and plus stay literal; encoding
        ' them would have turned ':' into %3A and broken the site restriction.
        brwStageVUSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:stagevu.com")
        brwOnlineSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(sSearchName))
        brwLevidiaSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:levidia.ch")
        brwVioozSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:viooz.ac")
        ' The result buttons stay hidden until the first search, and are revealed only after all
        ' queries have been sent.
        btnShowVeeHD.Visible = True : btnShowStageVU.Visible = True
        btnShowLevidia.Visible = True : btnShowVIOOZ.Visible = True
        lblPointToResultsButtons.Visible = True
    End Sub
    ''' <summary>
    ''' Parks all five result browsers on the local STOPPED.htm page under ModMain.DataPath;
    ''' btnSearchALLHosts_Click looks for that page name, but only in brwFilmSearch's URL, which
    ''' this method does not set.
    ''' </summary>
    Private Sub InitSearch()
        On Error Resume Next
        brwVeeHDSearch.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
        brwStageVUSearch.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
        brwOnlineSearch.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
        brwLevidiaSearch.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
        brwVioozSearch.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
    End Sub

    ''' <summary>
    ''' Back and forward handlers test CanGoForward or CanGoBack first, so a click with no history
    ''' in that direction does nothing.
    ''' </summary>
    Private Sub btnForwardVeeHDSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardVeeHDSearch.Click
        On Error Resume Next
        If brwVeeHDSearch.CanGoForward Then brwVeeHDSearch.GoForward()
    End Sub

    Private Sub btnBackVeeHDSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackVeeHDSearch.Click
        On Error Resume Next
        If brwVeeHDSearch.CanGoBack Then brwVeeHDSearch.GoBack()
    End Sub

    Private Sub btnRefreshVeeHDSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshVeeHDSearch.Click
        On Error Resume Next
        ' Refresh reloads whatever page the browser shows now, which may be a result the user
        ' clicked into rather than the original query.
        brwVeeHDSearch.Refresh()
    End Sub

    Private Sub btnForwardStageVUSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardStageVUSearch.Click
        On Error Resume Next
        If brwStageVUSearch.CanGoForward Then brwStageVUSearch.GoForward()
    End Sub

    Private Sub btnBackStageVUSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackStageVUSearch.Click
        On Error Resume Next
        If brwStageVUSearch.CanGoBack Then brwStageVUSearch.GoBack()
    End Sub

    Private Sub btnRefreshStageVUSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshStageVUSearch.Click
        On Error Resume Next
        brwStageVUSearch.Refresh()
    End Sub
    ''' <summary>
    ''' These act on brwPutlockerBZ, which SearchAllHosts never navigates; its panel is only ever
    ''' hidden, by HideSearchPanels.
    ''' </summary>
    Private Sub btnForwardPutlockerBZSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardPutlockerBZSearch.Click
        On Error Resume Next
        If brwPutlockerBZ.CanGoForward Then brwPutlockerBZ.GoForward()
    End Sub

    Private Sub btnBackPutlockerBZSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackPutlockerBZSearch.Click
        On Error Resume Next
        If brwPutlockerBZ.CanGoBack Then brwPutlockerBZ.GoBack()
    End Sub

    Private Sub btnRefreshPutlockerBZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshPutlockerBZ.Click
        On Error Resume Next
        brwPutlockerBZ.Refresh()
    End Sub

    Private Sub btnForwardLevidiaSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardLevidiaSearch.Click
        On Error Resume Next
        If brwLevidiaSearch.CanGoForward Then brwLevidiaSearch.GoForward()
    End Sub

    Private Sub btnBackLevidiaSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackLevidiaSearch.Click
        On Error Resume Next
        If brwLevidiaSearch.CanGoBack Then brwLevidiaSearch.GoBack()
    End Sub

    Private Sub btnRefreshLevidiaSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshLevidiaSearch.Click
        On Error Resume Next
        brwLevidiaSearch.Refresh()
    End Sub

    Private Sub btnForwardVIOOZSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardVIOOZSearch.Click
        On Error Resume Next
        If brwVioozSearch.CanGoForward Then brwVioozSearch.GoForward()
    End Sub

    Private Sub btnBackVIOOZSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackVIOOZSearch.Click
        On Error Resume Next
        If brwVioozSearch.CanGoBack Then brwVioozSearch.GoBack()
    End Sub

    Private Sub btnRefreshVIOOZSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshVIOOZSearch.Click
        On Error Resume Next
        brwVioozSearch.Refresh()
    End Sub

    Private Sub btnForwardOnlineSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardOnlineSearch.Click
        On Error Resume Next
        If brwOnlineSearch.CanGoForward Then brwOnlineSearch.GoForward()
    End Sub

    Private Sub btnBackOnlineSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackOnlineSearch.Click
        On Error Resume Next
        If brwOnlineSearch.CanGoBack Then brwOnlineSearch.GoBack()
    End Sub

    Private Sub btnRefreshOnlineSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshOnlineSearch.Click
        On Error Resume Next
        brwOnlineSearch.Refresh()
    End Sub

    Private Sub btnForwardFilmSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwardFilmSearch.Click
        On Error Resume Next
        If brwFilmSearch.CanGoForward Then brwFilmSearch.GoForward()
    End Sub

    Private Sub btnBackFilmSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackFilmSearch.Click
        On Error Resume Next
        If brwFilmSearch.CanGoBack Then brwFilmSearch.GoBack()
    End Sub

    Private Sub btnRefreshFilmSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshFilmSearch.Click
        On Error Resume Next
        brwFilmSearch.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the wiki panel. The film browser moves to a Wikipedia list of film lists only while it
    ''' still shows the help page, matched case-insensitively by applying UCase to both sides, so a
    ''' page the user browsed to is kept.
    ''' </summary>
    Private Sub btnWiki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWiki.Click
        On Error Resume Next
        HideSearchPanels()
        pnlWikiSearch.Visible = True : pnlWikiSearch.Dock = DockStyle.Fill
        If InStr(UCase(brwFilmSearch.Url.ToString), UCase("WikiSearchandPlayHelp")) > 0 Then
            brwFilmSearch.Navigate("http://en.wikipedia.org/wiki/List_of_lists_of_films")
        End If
        theBrowserTOZOOM = brwFilmSearch
    End Sub

    ''' <summary>
    ''' Undocks and hides all seven result and wiki panels. Every Show handler calls this first so
    ''' that afterwards exactly one panel is visible and filled; a new result panel has to be added
    ''' here or it will stay on screen beside the next one.
    ''' </summary>
    Public Sub HideSearchPanels()
        On Error Resume Next
        pnlCrackleSearch.Dock = DockStyle.None : pnlVioozSearch.Dock = DockStyle.None
        pnlWikiSearch.Dock = DockStyle.None : pnlVeeHDSearch.Dock = DockStyle.None
        pnlLevidiaSearch.Dock = DockStyle.None : pnlStageVUSearch.Dock = DockStyle.None
        pnlPutlockerBZSearch.Dock = DockStyle.None
        pnlCrackleSearch.Visible = False : pnlVioozSearch.Visible = False
        pnlWikiSearch.Visible = False : pnlVeeHDSearch.Visible = False
        pnlLevidiaSearch.Visible = False : pnlStageVUSearch.Visible = False
        pnlPutlockerBZSearch.Visible = False
    End Sub
    ''' <summary>
    ''' Each Show handler takes the same three steps: hide all result panels, fill with one, and
    ''' make the matching browser the zoom target.
    ''' </summary>
    Private Sub btnShowVeeHD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowVeeHD.Click
        On Error Resume Next
        eval("btnShowVeeHD_Click")
        HideSearchPanels()
        pnlVeeHDSearch.Visible = True : pnlVeeHDSearch.Dock = DockStyle.Fill
        theBrowserTOZOOM = brwVeeHDSearch
    End Sub

    Private Sub btnShowStageVU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowStageVU.Click
        On Error Resume Next
        eval("btnShowStageVU_Click")
        HideSearchPanels()
        pnlStageVUSearch.Visible = True : pnlStageVUSearch.Dock = DockStyle.Fill
        theBrowserTOZOOM = brwStageVUSearch
    End Sub
    Private Sub btnShowLevidia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowLevidia.Click
        On Error Resume Next
        eval("btnShowLevidia_Click")
        HideSearchPanels()
        pnlLevidiaSearch.Visible = True : pnlLevidiaSearch.Dock = DockStyle.Fill
        theBrowserTOZOOM = brwLevidiaSearch
    End Sub

    Private Sub btnShowVIOOZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowVIOOZ.Click
        On Error Resume Next
        eval("btnShowVIOOZ_Click")
        HideSearchPanels()
        pnlVioozSearch.Visible = True : pnlVioozSearch.Dock = DockStyle.Fill
        theBrowserTOZOOM = brwVioozSearch
    End Sub

    ''' <summary>
    ''' This handler pairs pnlCrackleSearch with brwOnlineSearch, the browser that holds the
    ''' general-web query, so the panel that is docked and the zoom target have different names.
    ''' </summary>
    Private Sub btnShowAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        On Error Resume Next
        eval("btnShowAll")
        HideSearchPanels()
        pnlCrackleSearch.Visible = True : pnlCrackleSearch.Dock = DockStyle.Fill
        theBrowserTOZOOM = brwOnlineSearch
    End Sub

    ''' <summary>
    ''' Rejects both the placeholder and a blank or whitespace-only title before any navigation;
    ''' Trim makes input such as "   " count as empty.
    ''' </summary>
    Private Sub btnVidSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVidSearch.Click
        On Error Resume Next
        eval("btnVidSearch: " & cboSearch.Text)
        If cboSearch.Text = "Enter a Film Title" Or Trim(cboSearch.Text) = "" Then
            MsgBox("Enter a Film Title to Search For")
            Exit Sub
        End If
        HideSearchPanels()
        pnlVeeHDSearch.Visible = True : pnlVeeHDSearch.Dock = DockStyle.Fill
        SearchAllHosts()
        theBrowserTOZOOM = brwVeeHDSearch
    End Sub

    ''' <summary>
    ''' Turns the search view into its second mode. The title box and search buttons are hidden
    ''' because brwFilmSearch_DocumentCompleted takes the title from the page the user opens
    ''' instead.
    ''' </summary>
    Private Sub btnYIDIO_Movies_TV_SearchAndPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYIDIO_Movies_TV_SearchAndPlay.Click
        On Error Resume Next
        btnSearchStreamAndRecord.Visible = False
        YOUTUBE.Visible = False
        eval("Selected YIDIO_MOVIES_TV_SearchAndPlay")
        WikiPnlTitle.Text = "YIDIO Movies && TV Show Search && Play" ' wiki title
        btnWiki.Text = "SEARCH YIDIO" ' high right side wiki
        cboSearch.Visible = False ' wiki search text box
        btnVidSearch.Visible = False ' wiki search button
        btnWikiHelpVid.Visible = False ' wiki search HELP VIDEO button
        WIKI_INSTRUCT.Text = "Use 'SEARCH YIDIO' to find a Movie Or TV Show. Click a Supported Site Results button to find Links to your video."
        pnlYouTube.Dock = DockStyle.None : pnlYouTube.Visible = False
        pnlMovies_and_TV.Visible = False
        pnlVideoStream.Visible = False
        pnlSearchALLHosts.Visible = True : pnlSearchALLHosts.Dock = DockStyle.Fill
        ' pnlWikiSearch is shown here without a call to HideSearchPanels.
        pnlWikiSearch.Visible = True : pnlWikiSearch.Dock = DockStyle.Fill

        brwFilmSearch.Navigate("http://www.yidio.com/tv-shows")
        theBrowserTOZOOM = brwFilmSearch
        BACKTOSUPPORT.Visible = True

    End Sub

    ''' <summary>
    ''' Runs after each document load in brwFilmSearch and can fill cboSearch from two page shapes,
    ''' then start SearchAllHosts. DocumentCompleted can fire more than once for a page that has
    ''' frames, so the first path may search more than once.
    ''' </summary>
    Private Sub brwFilmSearch_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles brwFilmSearch.DocumentCompleted
        On Error Resume Next
        Dim iStart, iEnd, i As Integer
        ' Looks for a header cell that opens with <th colspan="2" class="summary; Chr(34) supplies
        ' the double quotes, and InStr positions are 1-based, with 0 meaning not found.
        iStart = InStr(brwFilmSearch.DocumentText, "<th colspan=" & Chr(34) & "2" & Chr(34) & " class=" & Chr(34) & "summary")
        If iStart > 0 Then
            ' Moves to the '>' that closes the opening tag; the title text starts one character
            ' after it.
            iStart = InStr(iStart, brwFilmSearch.DocumentText, ">")

            If iStart > 0 Then
                iEnd = InStr(iStart, brwFilmSearch.DocumentText, "</th>")
                If iEnd > 0 Then
                    ' Takes the text between '>' and '</th>'. Example: in '<th colspan="2"
                    ' class="summary">Alien</th>' the '>' is at 32 and '</th>' at 38, so Mid from
                    ' 33 for 38-32-1 = 5 characters gives "Alien".
                    cboSearch.Text = Mid$(brwFilmSearch.DocumentText, iStart + 1, iEnd - iStart - 1)
                    ' Strips inner tags one span at a time, and Replace also drops every identical
                    ' copy of that span, so "<i>Alien</i>" takes two passes. The counter ends the
                    ' loop after 51 passes so a '<' with no closing '>' cannot loop forever;
                    ' markup may then remain.
                    Do Until InStr(cboSearch.Text, "<") = 0
                        iStart = InStr(cboSearch.Text, "<")
                        If iStart > 0 Then
                            iEnd = InStr(iStart, cboSearch.Text, ">")
                            If iEnd > 0 Then cboSearch.Text = Replace(cboSearch.Text, Mid(cboSearch.Text, iStart, iEnd - iStart + 1), "")
                        End If
                        i = i + 1
                        If i > 50 Then Exit Do
                    Loop
                    ' The two beeps signal that a title was captured, just before the search
                    ' starts.
                    cboSearch.Focus()
                    Beep()
                    Beep()
                    SearchAllHosts()

                End If
            End If
        End If
        ' e.g. https://www.yidio.com/show/1040/bobs-burgers
        If InStr(brwFilmSearch.Url.ToString, "yidio.com/show/") > 0 Or InStr(brwFilmSearch.Url.ToString, "yidio.com/movie/") > 0 Then
            ' Title pages get their name from the document title: every "Watch " is removed and
            ' everything from " Online" on is cut, so "Watch Alien Online Free" becomes "Alien".
            Dim sSearchName As String = Replace(brwFilmSearch.Document.Title.ToString, "Watch ", "")
            Dim iOnline As Integer = InStr(sSearchName, " Online")
            ' If the title has no " Online", cboSearch is left unchanged and no search is made.
            If iOnline > 0 Then
                sSearchName = Mid(sSearchName, 1, iOnline - 1)
                cboSearch.Text = sSearchName
                ' A search happens only while the wiki panel is visible and only when the new
                ' title differs from frmYIDIO's label; the label records the last title searched,
                ' so repeated completions of the same page do not search again.
                If pnlWikiSearch.Visible = True Then
                    With frmYIDIO
                        .Show()
                        If .lblTitle.Text <> cboSearch.Text Then
                            .lblTitle.Text = cboSearch.Text
                            ' Lets the shown form and its new label paint before the five
                            ' navigations begin.
                            My.Application.DoEvents()
                            SearchAllHosts()
                            eval("YIDIO Search and Play: " & cboSearch.Text)
                        End If
                    End With
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Goto buttons query the site's own search with the raw, unfiltered title. The matching
    ''' Refresh...SiteSearch buttons restore the Google site query exactly as SearchAllHosts builds
    ''' it. Neither kind has an error trap.
    ''' </summary>
    Private Sub btnGotoViooz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGotoViooz.Click
        brwVioozSearch.Navigate("http://viooz.ac/search?q=" & System.Net.WebUtility.UrlEncode(cboSearch.Text) & "&s=t")
    End Sub

    Private Sub btnRefreshViooz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshViooz.Click
        brwVioozSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:viooz.ac")
    End Sub

    Private Sub btnGotoStageVU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGotoStageVU.Click
        brwStageVUSearch.Navigate("http://stagevu.com/search?for=" & System.Net.WebUtility.UrlEncode(cboSearch.Text) & "&in=Videos")
    End Sub

    Private Sub btnRefreshStageVUSiteSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshStageVUSiteSearch.Click
        brwStageVUSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:stagevu.com")
    End Sub

    Private Sub btnGotoLevidia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGotoLevidia.Click
        brwLevidiaSearch.Navigate("http://www.levidia.ch/search.php?q=" & System.Net.WebUtility.UrlEncode(cboSearch.Text))
    End Sub

    Private Sub btnRefreshLevidiaSiteSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshLevidiaSiteSearch.Click
        brwLevidiaSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:levidia.ch")
    End Sub

    Private Sub btnGotoVeeHD_Click(sender As System.Object, e As System.EventArgs) Handles btnGotoVeeHD.Click
        brwVeeHDSearch.Navigate("http://veehd.com/search?q=" & System.Net.WebUtility.UrlEncode(cboSearch.Text))
    End Sub

    Private Sub btnRefreshVeeHDSiteSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnRefreshVeeHDSiteSearch.Click
        brwVeeHDSearch.Navigate("http://www.google.com/search?q=" & System.Net.WebUtility.UrlEncode(Trim(FilteredName(cboSearch.Text))) & "+site:veehd.com")
    End Sub

    Private Sub btnShowFeedback_Click(sender As System.Object, e As System.EventArgs) Handles btnShowFeedback.Click
        On Error Resume Next

        frmFeedback.Show()
    End Sub

    Private Sub YTHelp_Click(sender As System.Object, e As System.EventArgs) Handles YTHelp.Click
        On Error Resume Next

        frmNOTES.lblHelpNotes.Text = "CLOSE WHEN DONE: To download a YouTube video select an individual video. NOTE:  Look for the DOWNLOAD button (Yellow) next to the LIKE button on the page of the individual video you select.  IF the DOWNLOAD button DOES NOT APPEAR start a DIFFERENT video and then click the video AGAIN which SHOULD make it appear!  IF NOT try again :)   Multiple Downloads: You can start a download for a video, then select another video and start another download, etc. to have multiple downloads at the same time. If you download music videos or concerts you can use the 'File Type Converter' to convert to an MP4, MP3, etc."
        frmNOTES.lblHelpTitle.Text = "Youtube Downloader Help"
        frmNOTES.Show()
    End Sub

    ''' <summary>
    ''' Site buttons load a fixed listing page into brwMain and store the same URL in sLastSelected
    ''' before ShowSelectedVideo runs; because the URL is written twice, both copies must change
    ''' together.
    ''' </summary>
    Private Sub btnVeeHDSite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVeeHDSite.Click
        On Error Resume Next

        eval("Selected VeeHD Site BOTH DivX/Flash Bluray tag")
        brwMain.Navigate("http://veehd.com/search?tag=bluray&t=pop")
        sLastSelected = "http://veehd.com/search?tag=bluray&t=pop"
        ShowSelectedVideo()
    End Sub

    Private Sub btnStageVUSite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStageVUSite.Click
        On Error Resume Next

        eval("Selected StageVU Site Main Menu Option")
        brwMain.Navigate("http://stagevu.com/search?for=full+movie&in=tags")
        sLastSelected = "http://stagevu.com/search?for=full+movie&in=tags"
        ShowSelectedVideo()
    End Sub

    Private Sub btnLevidiaSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLevidiaSite.Click
        On Error Resume Next

        eval("Selected Levidia MAIN")
        brwMain.Navigate("http://levidia.ch")
        sLastSelected = "http://levidia.ch"
        ShowSelectedVideo()
    End Sub

    Private Sub btnVioozSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVioozSite.Click
        On Error Resume Next

        eval("Selected Viooz HD Site")
        brwMain.Navigate("http://viooz.ac/movies/")
        sLastSelected = "http://viooz.ac/movies/"
        ShowSelectedVideo()
    End Sub

    ''' <summary>
    ''' These refresh brwVeeHD, brwStageVU and brwPutlocker, which are separate from the
    ''' search-result browsers used above.
    ''' </summary>
    Private Sub vhdRefresh_Click(sender As System.Object, e As System.EventArgs) Handles vhdRefresh.Click
        On Error Resume Next
        brwVeeHD.Refresh()
    End Sub

    Private Sub svRefresh_Click(sender As System.Object, e As System.EventArgs) Handles svRefresh.Click
        On Error Resume Next
        brwStageVU.Refresh()
    End Sub

    Private Sub plRefresh_Click(sender As System.Object, e As System.EventArgs) Handles plRefresh.Click
        On Error Resume Next
        brwPutlocker.Refresh()
    End Sub
    ''' <summary>
    ''' Lets the user edit the title, then appends a link entry to QUEUE.txt and rewrites QUEUE.htm
    ''' as the whole list in a black-page HTML shell. Cancelling or clearing the InputBox returns an
    ''' empty string and nothing is saved.
    ''' </summary>
    Private Sub AddLinkToQueue(ByVal sTitle As String, ByVal sLink As String)
        sTitle = InputBox("Use the default Title or change it to describe the Link you wish to save in The Watch List", "Save Link to Watch List", sTitle)
        If sTitle = "" Then Exit Sub
        Dim sPath, sHTMLPath As String
        Dim oWrite, oWriteHTML As StreamWriter

        Dim sBodySTART As String = "<html><head></head><body bgColor=" & Chr(34) & "black" & Chr(34) & "><font color=" & Chr(34) & "white" & Chr(34) & ">"
        Dim sBodyEND As String = "</font></body></html>"
        Dim sData As String = ""

        ' The existing list is read only if the file exists, so the first save starts from an
        ' empty list; the text file holds only the entries, so the page wrapper is never nested.
        If My.Computer.FileSystem.FileExists(DataPath() & "\QUEUE.txt") Then sData = sResult(DataPath() & "\QUEUE.txt")
        ' Each entry is one anchor around a white h4 heading, appended at the end so the list
        ' keeps save order.
        sData = sData & "<a href=" & Chr(34) & sLink & Chr(34) & ">" & "<h4><font color=" & Chr(34) & "white" & Chr(34) & ">" & sTitle & "</font></h4></a>"
        sPath = DataPath() & "\QUEUE.txt"
        ' New StreamWriter(path) overwrites the file, which is why the old content was read into
        ' sData first; Dispose flushes and closes it before the HTML copy is written.
        oWrite = New StreamWriter(sPath)
        oWrite.WriteLine(sData) : oWrite.Dispose()
        sHTMLPath = DataPath() & "\QUEUE.htm"
        ' The HTML page is rebuilt from the full list each time instead of being appended to, so
        ' it keeps a single html and body wrapper.
        oWriteHTML = New StreamWriter(sHTMLPath)
        oWriteHTML.WriteLine(sBodySTART & sData & sBodyEND) : oWriteHTML.Dispose()
    End Sub

    ''' <summary>
    ''' Passes the title and URL of whatever page theBrowserTOZOOM shows, so the view or Show button
    ''' used last decides which browser is saved. If that browser or its Url is Nothing, the
    ''' statement fails and is skipped, and nothing is passed on.
    ''' </summary>
    Private Sub btnAddSiteLink_Click(sender As System.Object, e As System.EventArgs) Handles btnAddSiteLink.Click
        On Error Resume Next
        Call AddSiteLink(theBrowserTOZOOM.DocumentTitle, theBrowserTOZOOM.Url.ToString)
    End Sub

End Class
