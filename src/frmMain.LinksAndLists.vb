' Runs the main form's link-list, search, embed, zoom and site-menu handlers, most of which point
' one of the embedded browser controls at a page. Several form-level fields carry context from one
' handler to the next. theBrowser and theBrowserTOZOOM pick which control later calls act on,
' bUseBrowserControl is raised only around each PreNav call, and sLastSelected, sRedditPage and
' sPageTitle record the last page chosen. AddCatchAMovie keeps two files under DataPath() in step:
' a text file of accumulated anchor fragments and an HTML page wrapping them, which the show and
' clear buttons then display or delete. Most handlers run under On Error Resume Next, so a failing
' step is skipped and the following ones still run.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Acts only when the HTML list exists. An already open list window is closed first, and
    ''' DoEvents lets that close be processed before Show, so the window is reopened and navigated
    ''' to the file's current contents.
    ''' </summary>
    Private Sub btnShowSiteLinks_Click(sender As Object, e As EventArgs) Handles btnShowSiteLinks.Click
        On Error Resume Next

        eval("My Links List viewed")
        If My.Computer.FileSystem.FileExists(DataPath() & "\SITEQueue.htm") = True Then
            If frmMyLinks.Visible Then frmMyLinks.Close()
            My.Application.DoEvents()
            frmMyLinks.Show()
            frmMyLinks.brwMyLinks.Navigate(DataPath() & "\SITEQueue.htm")
        Else
            MsgBox("You have not added any links to the My Links watch list to show.")
        End If
    End Sub

    ''' <summary>
    ''' Both list files go only on Yes. With the text file gone, the next AddCatchAMovie call starts
    ''' a new list from empty. Under On Error Resume Next, a Kill on a missing file is skipped
    ''' without a message.
    ''' </summary>
    Private Sub btnClearSiteLinks_Click(sender As Object, e As EventArgs) Handles btnClearSiteLinks.Click
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(DataPath() & "\SITEQueue.htm") = True Then
            Dim res As Integer
            res = MsgBox("Remove the My Links List? You can create a new one after removal when you add new links.", vbYesNo)
            If res = vbYes Then
                Kill(DataPath() & "\SITEQueue.htm")
                Kill(DataPath() & "\SITEQueue.txt")
            End If
        Else
            MsgBox("You have not created a My Links List containing links.")
        End If
    End Sub

    ''' <summary>
    ''' Appends one anchor for sLink, headed by sTitle, to the stored fragments, then rewrites both
    ''' files in full rather than appending to them.
    ''' </summary>
    Public Sub AddCatchAMovie(ByVal sTitle As String, ByVal sLink As String)
        Dim sFile As String
        Dim sFileHtm As String

        On Error Resume Next
        ' An empty title is replaced so that the anchor never has empty visible text and stays
        ' clickable in the list page.
        If sTitle = "" Then sTitle = "My Movie - UNTITLED"

        Dim sw As StreamWriter

        ' Head and foot go only into the HTML file. The text file keeps bare fragments, so it can
        ' be read back and extended on each call without nesting html tags.
        Dim shead As String = "<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""></head><body bgColor=""black""><font color=""white"">"
        Dim sfoot As String = "</font></body></html>"

        Dim sQueue As String = ""

        ' The existing fragments, read through sResult, become the start of the new list. When
        ' there is no text file the list begins empty.
        If My.Computer.FileSystem.FileExists(DataPath() & "\SITEQueue.txt") Then sQueue = sResult(DataPath() & "\SITEQueue.txt")

        ' HtmlEncode escapes quotes and angle brackets in both values. For example, a link a"b is
        ' written as a&quot;b and cannot end the href attribute early.
        sQueue = sQueue & "<a href=" & Chr(34) & System.Net.WebUtility.HtmlEncode(sLink) & Chr(34) & "><h4><font color=""white"">" & System.Net.WebUtility.HtmlEncode(sTitle) & "</font></h4></a>"

        sFile = DataPath() & "\SITEQueue.txt"
        ' StreamWriter(path) replaces the file's content, so the text file always holds exactly
        ' the sQueue just built.
        sw = New StreamWriter(sFile)
        sw.WriteLine(sQueue)
        sw.Dispose()

        ' The HTML page is rebuilt from the same sQueue, so both files list the same anchors in
        ' the order they were added.
        sFileHtm = DataPath() & "\SITEQueue.htm"
        sw = New StreamWriter(sFileHtm)
        sw.WriteLine(shead & sQueue & sfoot)
        sw.Dispose()
    End Sub

    Private Sub wtRefresh_Click(sender As Object, e As EventArgs) Handles wtRefresh.Click
        brwWootly.Refresh()
    End Sub

    ''' <summary>
    ''' Selection changes raised while the form is starting up or closing are ignored, so filling or
    ''' tearing down the list does not navigate.
    ''' </summary>
    Private Sub cmbWootly_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWootly.SelectedIndexChanged
        On Error Resume Next
        If bStartUp Then Exit Sub
        If bClosingProgram Then Exit Sub
        ' SelectedIndex is zero-based and page numbers start at 1. Index 0 loads PG1.htm, and
        ' index 4 loads PG5.htm.
        brwWootly.Navigate("http://www.vidpages.example/braneDor/WOOTLY/N/PG" & (cmbWootly.SelectedIndex + 1).ToString & ".htm")

    End Sub

    ''' <summary>
    ''' Only the Enter key starts a search; every other key release is ignored.
    ''' </summary>
    Private Sub cboSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles cboSearch.KeyUp

        On Error Resume Next

        If e.KeyCode = Keys.Enter Then

            ' The prompt text itself, or a box holding only spaces, counts as empty and is
            ' refused.
            If cboSearch.Text = "Enter a Film Title" Or Trim(cboSearch.Text) = "" Then
                ' The box is disabled while the message is up and re-enabled after it.
                cboSearch.Enabled = False
                MsgBox("Enter a Film Title to Search For or use the Wiki Search methods to insert a Title automatically !!")
                cboSearch.Enabled = True
            Else
                'SEARCH METHODS TO TRY IT
                'click to read WIKI info about a movie
                'copy the title with alt - X
                'paste title into cbosearch
                'click play button
                cboSearch.Enabled = False
                ' The box stays disabled from here until SearchAllHosts returns, so further Enter
                ' presses cannot start a second search meanwhile.
                eval("ENTER cboSearch: " & cboSearch.Text)
                HideSearchPanels()
                pnlVeeHDSearch.Visible = True
                pnlVeeHDSearch.Dock = DockStyle.Fill
                SearchAllHosts()
                cboSearch.Enabled = True
                ' Set after the search so that the zoom slider then acts on the search results
                ' browser.
                theBrowserTOZOOM = brwVeeHDSearch
            End If
        End If
    End Sub

    ''' <summary>
    ''' theBrowser is pointed at the film search browser before navigating, so handlers that act on
    ''' theBrowser work on this panel.
    ''' </summary>
    Private Sub btnWikiHelpVid_Click(sender As Object, e As EventArgs) Handles btnWikiHelpVid.Click
        On Error Resume Next
        theBrowser = brwFilmSearch
        HideSearchPanels()
        pnlWikiSearch.Visible = True
        pnlWikiSearch.Dock = DockStyle.Fill
        brwFilmSearch.Navigate("http://www.vidpages.example/WikiSearchandPlayHelp.html")
    End Sub

    ''' <summary>
    ''' MouseDown is raised before Click, so the notes window is closed as the drop-down opens, and
    ''' the Click handler below then hides the tip.
    ''' </summary>
    Private Sub btnShowSupportedSites_MouseDown(sender As Object, e As MouseEventArgs) Handles btnShowSupportedSites.MouseDown
        If frmNOTES.Visible Then frmNOTES.Close()
    End Sub

    ''' <summary>
    ''' Each site-menu handler navigates brwMain and stores the same URL in sLastSelected before
    ''' ShowSelectedVideo, so the stored value always matches the page requested.
    ''' </summary>
    Private Sub VHD_FILM_TAG_DIVX_Click(sender As Object, e As EventArgs) Handles VHD_FILM_TAG_DIVX.Click
        eval("Selected VHD DIVX film tag")
        brwMain.Navigate("http://veehd.com/search?tag=film&player=divx&t=pop")
        sLastSelected = "http://veehd.com/search?tag=film&player=divx&t=pop"
        ShowSelectedVideo()
    End Sub

    Private Sub VHD_FILM_TAG_FLASH_Click(sender As Object, e As EventArgs) Handles VHD_FILM_TAG_FLASH.Click
        eval("Selected VHD Flash film tag")
        brwMain.Navigate("http://veehd.com/search?tag=film&player=flash&t=pop")
        sLastSelected = "http://veehd.com/search?tag=film&player=flash&t=pop"
        ShowSelectedVideo()
    End Sub

    ''' <summary>
    ''' These two items differ from each other only in the host number passed in the query string.
    ''' </summary>
    Private Sub LEVIDIA_WOOTLY_Click(sender As Object, e As EventArgs) Handles LEVIDIA_WOOTLY.Click
        eval("Selected Levidia WOOTLY")
        brwMain.Navigate("http://www.levidia.ch/video-hosts.php?h=65")
        sLastSelected = "http://www.levidia.ch/video-hosts.php?h=65"
        ShowSelectedVideo()
    End Sub

    Private Sub LEVIDIA_STAGEVU_Click(sender As Object, e As EventArgs) Handles LEVIDIA_STAGEVU.Click
        eval("Selected Levidia STAGEVU")
        brwMain.Navigate("http://www.levidia.ch/video-hosts.php?h=21")
        sLastSelected = "http://www.levidia.ch/video-hosts.php?h=21"
        ShowSelectedVideo()
    End Sub

    Private Sub btnShowSupportedSites_Click(sender As Object, e As EventArgs) Handles btnShowSupportedSites.Click
        On Error Resume Next
        fTip.Hide()
    End Sub

    Private Sub DIVXPLAYER_Click(sender As Object, e As EventArgs) Handles DIVXPLAYER.Click
        ' MsgBox is modal, so the external browser opens only after OK is pressed. Process.Start
        ' with a URL hands it to the system's default browser.
        MsgBox("An external browser should open at divx.com when you click OK. IF you do NOT have the latest version of DivX installed I recommend this download and install.  It loads the movies MUCH faster. Close braneDor Desktop to install.  You may have to re-start your computer after installing it.")
        Process.Start("http://www.divx.com")
        eval("Selected DIVX PLAYER DOWNLOAD LINK")
        My.Application.DoEvents()
    End Sub

    Private Sub MALWAREBYTES_Click(sender As Object, e As EventArgs) Handles MALWAREBYTES.Click
        MsgBox("An external browser should open at malwarebytes.org when you click OK.  Try the FREE trial for internet protection.  I get NO kickback for this from Malwarebytes.  I DO like the product for REAL TIME protection while on the NET.  I use it to screen out the sites for MALWARE ads when testing sites.  I select the braneDor Desktop supported sites based on their malware report card :) It is a great product if you are on the net a lot like me :)" & vbCrLf & vbCrLf & "NOTE: braneDor Desktop's AD IGNORE is modeled after MALWAREBYTE's real time internet protection. MALWAREBYTES does block access to veehd.com. braneDor Desktop's AD IGNORE does not.")
        Process.Start("http://www.malwarebytes.org/")
        My.Application.DoEvents()
        eval("Selected MALWAREBYTES Link")
    End Sub

    ''' <summary>
    ''' This item and the next open the same drop-down.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        On Error Resume Next
        btnShowSupportedSites.ShowDropDown()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        On Error Resume Next
        btnShowSupportedSites.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Every search-browser Navigating handler follows one pattern. It raises bUseBrowserControl,
    ''' makes the sender theBrowser, asks PreNav about the target URL, cancels when PreNav returns
    ''' True, and lowers the flag again. Here the reset sits after End Try, so it runs even when
    ''' PreNav throws.
    ''' </summary>
    Private Sub brwVeeHDSearch_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwVeeHDSearch.Navigating
        Try
            bUseBrowserControl = True
            theBrowser = brwVeeHDSearch
            If PreNav(e.Url.ToString) Then
                e.Cancel = True
            End If

        Catch
            Err.Clear()
        End Try
        bUseBrowserControl = False
    End Sub

    ''' <summary>
    ''' Under On Error Resume Next an error moves on to the next line, so the flag is still reset at
    ''' the end.
    ''' </summary>
    Private Sub brwStageVUSearch_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwStageVUSearch.Navigating
        On Error Resume Next
        bUseBrowserControl = True
        theBrowser = brwStageVUSearch
        If PreNav(e.Url.ToString) Then
            e.Cancel = True
        End If

        bUseBrowserControl = False
    End Sub

    Private Sub brwLevidiaSearch_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwLevidiaSearch.Navigating
        On Error Resume Next
        bUseBrowserControl = True
        theBrowser = brwLevidiaSearch
        If PreNav(e.Url.ToString) Then
            e.Cancel = True
        End If

        bUseBrowserControl = False
    End Sub

    ''' <summary>
    ''' A page that completes on about:blank is compared in upper case, and theBrowser then goes
    ''' back. theBrowser is whichever control last set it, not necessarily this one.
    ''' </summary>
    Private Sub brwPutlockerBZ_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwPutlockerBZ.DocumentCompleted
        On Error Resume Next
        If InStr(1, UCase(e.Url.ToString()), UCase("about:blank")) > 0 Then theBrowser.GoBack()

    End Sub

    ''' <summary>
    ''' Only URLs containing google.com stay in this control. Every other target is cancelled here
    ''' and opened in brwMain instead.
    ''' </summary>
    Private Sub brwPutlockerBZ_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwPutlockerBZ.Navigating
        On Error Resume Next
        If InStr(e.Url.ToString, "google.com") > 0 Then
            theBrowser = brwPutlockerBZ
        Else
            e.Cancel = True
            brwMain.Navigate(e.Url.ToString)
        End If
    End Sub

    Private Sub brwVioozSearch_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwVioozSearch.Navigating
        On Error Resume Next
        bUseBrowserControl = True
        theBrowser = brwVioozSearch
        If PreNav(e.Url.ToString) Then
            e.Cancel = True
        End If

        bUseBrowserControl = False
    End Sub

    Private Sub btnFaceBookPage_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub EmbedHelp_Click(sender As Object, e As EventArgs) Handles EmbedHelp.Click
        eval("USER VIEWED EMBED YT VID HELP")
        ' Creation starts only on Yes. The On Error Resume Next inside the If still covers the
        ' rest of the procedure from that point on.
        If MsgBox("AN EMBEDDED YOUTUBE VIDEO FILE CAN HELP ELIMINATE MOST YOUTUBE ADS. Some, but not all, YouTube videos can be embedded. This function allows you to create an HTML file that contains the EMBED code for the CURRENT video you are watching on youtube.  NOTE: This tool assumes you know how to use an embedded file once created.  To use this tool click the EMBED -> 'Embed a Video ..' selection and check that the video can be embedded. An Html file (about 1kb) will be automatically created and added to the selection list of embedded Videos to PLAYBACK or copy and use for other purposes (Websites, Facebook, Twitter etc..). Click YES to start the EMBED process, NO to close this help. " & vbCrLf & vbCrLf & "DONT FORGET: You can ALSO Download these FULL VIDEOS.", vbYesNo) = vbYes Then
            On Error Resume Next
            CreateBackgroundMusicVideo()
        End If
    End Sub

    Private Sub SelectBackgroundMusic_Click(sender As Object, e As EventArgs) Handles SelectBackgroundMusic.Click
        Try
            OpenMedia.FileName = ""
            ' Opens in the folder where CreateBackgroundMusicVideo saves its pages.
            OpenMedia.InitialDirectory = DataPath() & "\BackGround"
            ' CreateBackgroundMusicVideo names its pages ".htm": both cases are listed where file names are case-sensitive.
            OpenMedia.Filter = "(*.HTM)|*.HTM;*.htm"
            If OpenMedia.ShowDialog() = System.Windows.Forms.DialogResult.OK And OpenMedia.FileName <> "" Then
                ' Opening and closing the chosen file checks that it can be read. A failure lands
                ' in the Catch, which reports the file name.
                OpenMedia.OpenFile().Close()
                ' Takes the last four characters of the upper-cased name. For C:\a\song.htm the
                ' length is 13, so Mid starts at 10 and returns .HTM. A .html name ends in HTML
                ' and is not loaded.
                If Mid(UCase(OpenMedia.FileName), Len(OpenMedia.FileName) - 3, 4) = ".HTM" Then
                    brwYouTube.Navigate(OpenMedia.FileName)
                    eval("TURNED ON BACKGROUND MUSIC: " & OpenMedia.FileName)
                End If
            End If
        Catch
            MsgBox("Please try another file .. An error occured." & vbCrLf & vbCrLf & "Error opening file: " & OpenMedia.FileName, MsgBoxStyle.Critical, "Video Player")
            eval("Error: " & Err.Description & ":  opening file: " & OpenMedia.FileName)
        End Try
    End Sub

    Private Sub CreateAYouTubeEmbeddedMusicVideoFile_Click(sender As Object, e As EventArgs) Handles CreateAYouTubeEmbeddedMusicVideoFile.Click
        CreateBackgroundMusicVideo()
    End Sub

    Private Sub CreateBackgroundMusicVideo()
        Try

            Dim sw As StreamWriter
            Dim sEmbedHtml As String
            Dim sTitle As String
            Dim i As Integer
            Dim sVideoId As String

            ' The template comes from a support file. Every VIDID token in it is later replaced
            ' with the video id.
            sEmbedHtml = sResult(DataPath() & "\SupportFiles\VQ_EMBEDVID.txt")
            sVideoId = brwYouTube.Url.ToString
            ' InStr is 1-based and returns where watch?v= begins, or 0 when it is absent. Adding 8
            ' skips its eight characters, so if it begins at 25, i becomes 33 and Mid returns the
            ' rest of the URL from there.
            i = InStr(sVideoId, "watch?v=")
            If i > 0 Then
                i = i + 8
                sVideoId = Mid(sVideoId, i)

                sEmbedHtml = Replace(sEmbedHtml, "VIDID", sVideoId)
                ' Mid from 2 drops the title's first character, and the trailing " - YouTube" is
                ' removed. The result then passes through FilteredName before it is used as a file
                ' name.
                sTitle = Replace(Mid(brwYouTube.DocumentTitle.ToString, 2), " - YouTube", "")
                sTitle = FilteredName(sTitle)

                Dim sFileEmbed As String
                ' The file is named after the title, so saving a video whose title matches an
                ' existing page overwrites that page.
                sFileEmbed = DataPath() & "\BackGround\" & sTitle & ".htm"

                sw = New StreamWriter(sFileEmbed)
                sw.WriteLine(sEmbedHtml)
                sw.Dispose()
                eval("EMBED: Trial vid saved: " & sTitle)
                MsgBox("Your EMBEDDED Video file was saved as:" & vbCrLf & vbCrLf & sTitle & ".htm" & vbCrLf & vbCrLf & "CLICK OK TO TEST IT !!")

                ' Loads the new page in the same browser so the user can see whether the embed
                ' plays.
                brwYouTube.Navigate(DataPath() & "\BackGround\" & sTitle & ".htm")

                ' DoEvents lets the browser start loading before the modal question blocks the UI
                ' thread.
                My.Application.DoEvents()
                If MsgBox("The EMBEDDED video file should load and start playing automatically.  If it doesn't load then it cannot be used as an embedded file." & vbCrLf & vbCrLf & "Click YES to KEEP the EMBEDDED Video file created. Click NO to REMOVE it.", vbYesNo) = vbNo Then
                    ' Goes back to the watch page first and processes that, then deletes the file
                    ' from disk.
                    brwYouTube.GoBack()
                    My.Application.DoEvents()
                    Kill(DataPath() & "\BackGround\" & sTitle & ".htm")
                    MsgBox("The video was REMOVED and you are back at your original YouTube location.")
                Else
                    MsgBox("The video was KEPT. Click OK and then Back on the browser to return to the Original Video.")
                    eval("EMBED: Kept vid: " & sTitle)
                End If

            Else
                ' Reached when the current URL has no watch?v=, so nothing is written.
                eval("EMBED: Not on Vid Page")
                MsgBox("You must be PLAYING a video selected on Youtube to attempt to create an embedded file.")
            End If

        Catch
            ' Any error while reading the template, writing or deleting ends here with its
            ' description shown and passed to eval.
            MsgBox("An ERROR occurred: " & Err.Description)
            eval("Error creating EMBED: " & Err.Description)
            Err.Clear()
        End Try
    End Sub

    Private Sub ZOOMSLIDE_Scroll(sender As Object, e As EventArgs) Handles ZOOMSLIDE.Scroll

        SetZoom()
    End Sub

    ''' <summary>
    ''' Reads the slider as a percentage, shows it in the label and applies it as optical zoom to
    ''' theBrowserTOZOOM through its ActiveX instance. The late-bound ExecWB call compiles only
    ''' because Option Strict is Off. If theBrowserTOZOOM is not set, or the call fails, the Catch
    ''' shows ERROR in the label.
    ''' </summary>
    Private Sub SetZoom()
        Dim oBrowser As Object
        Dim sZoom As String
        Try
            sZoom = ZOOMSLIDE.Value
            lblZoom.Text = sZoom & "%"
            oBrowser = theBrowserTOZOOM.ActiveXInstance
            oBrowser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, CInt(sZoom), IntPtr.Zero)
            My.Application.DoEvents()
        Catch ex As Exception
            lblZoom.Text = "ERROR"
            Err.Clear()
        End Try
    End Sub

    Private Sub cmbYTUrl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbYTUrl.SelectedIndexChanged
        On Error Resume Next
        ' Navigates to whatever text the combo box shows once the selection has changed.
        brwYouTube.Navigate(cmbYTUrl.Text)
    End Sub

    ''' <summary>
    ''' Flips bAppTips and keeps the button text and tooltip in step with it. Turning tips off also
    ''' hides a visible tip window.
    ''' </summary>
    Private Sub btnAppTips_Click(sender As Object, e As EventArgs) Handles btnAppTips.Click
        On Error Resume Next

        If bAppTips Then
            bAppTips = False
            If fTip.Visible Then fTip.Hide()
            eval("turned OFF App Tips")
            btnAppTips.ToolTipText = "Turn App Tips ON"
            btnAppTips.Text = "APP TIPS are OFF"
            MsgBox("APP TIPS are now OFF. Click the APP TIPS button again to turn them back on when needed.")
        Else
            eval("turned ON App Tips")
            bAppTips = True
            btnAppTips.ToolTipText = "Turn App Tips OFF"
            btnAppTips.Text = "APP TIPS are ON"
            MsgBox("ALL APP TIPS are on now and will show at the bottom.  APP TIPS are transparent for the most part. To read them hover your mouse over them. When you move your mouse away from the APP TIP it will disappear. Some APP TIPS are ALWAYS on and are important for learning the program.")
        End If

    End Sub

    Private Sub CATCH_A_MOVIE_Click(sender As Object, e As EventArgs) Handles CATCH_A_MOVIE.Click
        ShowCatchAMovie()
    End Sub

    Private Sub CLEARCACHE_Click(sender As Object, e As EventArgs) Handles CLEARCACHE.Click
        CLEARTHECACHE()
    End Sub

    Private Sub IMDB_Shrink_Click(sender As Object, e As EventArgs) Handles IMDB_Shrink.Click
        ' Any height other than exactly 100 counts as collapsed, so a click then expands the panel
        ' to 100 and shows the three labels.
        If pnl_IMDB.Height = 100 Then
            pnl_IMDB.Height = 37
            IMDB_Shrink.Image = My.Resources.DOWNARROW
            IMDB_INSTRUCT.Visible = False
            IMDB_HEADER.Visible = False
            IMDB_TITLE.Visible = False
        Else
            pnl_IMDB.Height = 100
            IMDB_Shrink.Image = My.Resources.UPARROW
            IMDB_INSTRUCT.Visible = True
            IMDB_HEADER.Visible = True
            IMDB_TITLE.Visible = True
        End If
    End Sub

    Private Sub IMDB_SEARCH_Click(sender As Object, e As EventArgs) Handles IMDB_SEARCH.Click
        On Error Resume Next
        ' Returns to the last stored results page when there is one. Otherwise it searches a
        ' single year: 1999 gives the range 1999,1999.
        If sLastIMDBPage <> "" Then
            brwMain.Navigate(sLastIMDBPage)
            With fTip
                .Show()
                fTip.Msg.Text = "IMDB Search && Play returned to the last IMDB page you were searching .."
            End With
        Else
            brwMain.Navigate("http://www.imdb.com/search/title?at=0&countries=us&sort=num_votes&title_type=feature&year=" & IMDB_SelectYear.Text & "," & IMDB_SelectYear.Text)
        End If
        eval("Selected IMDB Search" & IMDB_SelectYear.Text & " - " & IMDB_SelectSite.Text)
        ShowSelectedVideo()
    End Sub

    ''' <summary>
    ''' Always loads the year search, whatever sLastIMDBPage holds, and names the selected site in
    ''' the tip.
    ''' </summary>
    Private Sub IMDB_ShowLinkPage_Click(sender As Object, e As EventArgs) Handles IMDB_ShowLinkPage.Click
        brwMain.Navigate("http://www.imdb.com/search/title?at=0&countries=us&sort=num_votes&title_type=feature&year=" & IMDB_SelectYear.Text & "," & IMDB_SelectYear.Text)
        With fTip
            .Show()
            fTip.Msg.Text = "Find and play a Movie at: " & IMDB_SelectSite.Text & " by clicking a Movie Link on this page. When you find a movie at: " & IMDB_SelectSite.Text & " click it's movie link to play && record it with braneDor's Streamer && Recorder."
        End With
        eval("IMDB Step 3 - Search Loaded : " & IMDB_SelectSite.Text & " - " & IMDB_SelectYear.Text)
    End Sub

    Private Sub BACKTOSUPPORT_Click(sender As Object, e As EventArgs) Handles BACKTOSUPPORT.Click
        On Error Resume Next
        ' The search form is made visible and then closed only while this form is in Normal state.
        ' The title and view change in every state.
        If Me.WindowState = FormWindowState.Normal Then
            frmGoogleSearch.Visible = True
            frmGoogleSearch.closeGOOGLE()
        End If
        Me.Text = "braneDor Desktop - MAIN + Content Search + Options"
        ShowSelectedVideo()
    End Sub

    Private Sub YOUTUBE_Click(sender As Object, e As EventArgs) Handles YOUTUBE.Click
        On Error Resume Next
        gotoYoutube()
        Me.Text = "Youtube + Streamer + Downloader"
        ' Only when the browser sits on the STOPPED.htm page is it moved to the listing page and
        ' the tip shown fully opaque. Otherwise the current page is kept.
        If InStr(brwYouTube.Url.ToString, "STOPPED.htm") > 0 Then
            brwYouTube.Navigate("http://www.reddit.com/r/fullmoviesonyoutube/new/")

            With fTip
                .Show()
                fTip.Opacity = 1
                fTip.Msg.Text = "YouTube TIPS: Use Reddit to get to Movie and TV Show links or Search Youtube.  To help block YouTube ADS or play videos blocked in your country use PROXFREE.  You can Download while on Youtube OR Record when using PROXFREE in the streamer. Follow instructions closely for PROXFREE when used."
            End With
        End If
    End Sub

    Private Sub btnBraneDorHOME_Click(sender As Object, e As EventArgs) Handles btnBraneDorHOME.Click
        brwMain.Navigate("http://vidpages.example/Movies2013.aspx")
        eval("Selected BraneDor Search")
        ShowSelectedVideo()
    End Sub

    ''' <summary>
    ''' On each tick, closes the streamer and catch windows if they are open and switches to the
    ''' YouTube panel when it is hidden.
    ''' </summary>
    Private Sub YT_Tick(sender As Object, e As EventArgs) Handles YT.Tick
        On Error Resume Next
        If frmStreamer.Visible Then frmStreamer.CloseStreamer()
        If frmCatch.Visible Then frmCatch.Close()
        If pnlYouTube.Visible = False Then
            gotoYoutube()
        End If
    End Sub

    ''' <summary>
    ''' Each listing handler stores the page and the menu item's own text in the shared fields
    ''' before navigating. This one and the next use brwMain, and the later four use brwYouTube.
    ''' </summary>
    Private Sub REDDIT_VIOOZ_Click(sender As Object, e As EventArgs) Handles REDDIT_VIOOZ.Click
        eval(REDDIT_VIOOZ.Text)
        sRedditPage = "http://www.reddit.com/r/FullMovieonViooz/new/"
        sPageTitle = REDDIT_VIOOZ.Text
        brwMain.Navigate(sRedditPage)
    End Sub

    Private Sub REDDIT_DAILYMOTION_Click(sender As Object, e As EventArgs) Handles REDDIT_DAILYMOTION.Click
        eval(REDDIT_DAILYMOTION.Text)
        sRedditPage = "http://www.reddit.com/r/FullMoviesDailyMotion/new/"
        sPageTitle = REDDIT_DAILYMOTION.Text
        brwMain.Navigate(sRedditPage)
    End Sub

    Private Sub REDDIT_YOUTUBE_Click(sender As Object, e As EventArgs) Handles REDDIT_YOUTUBE.Click
        eval(REDDIT_YOUTUBE.Text)
        sRedditPage = "http://www.reddit.com/r/fullmoviesonyoutube/new/"
        sPageTitle = REDDIT_YOUTUBE.Text
        brwYouTube.Navigate(sRedditPage)
    End Sub

    Private Sub KUNGFU_MOVIES_ON_YOUTUBE_Click(sender As Object, e As EventArgs) Handles KUNGFU_MOVIES_ON_YOUTUBE.Click
        eval(KUNGFU_MOVIES_ON_YOUTUBE.Text)
        sRedditPage = "http://www.reddit.com/r/kungfuonyoutube/new/"
        sPageTitle = KUNGFU_MOVIES_ON_YOUTUBE.Text
        brwYouTube.Navigate(sRedditPage)
    End Sub

    Private Sub REDDIT_FOREIGN_Click(sender As Object, e As EventArgs) Handles REDDIT_FOREIGN.Click
        eval(REDDIT_FOREIGN.Text)
        sRedditPage = "http://www.reddit.com/r/fullforeignmovies/new/"
        sPageTitle = REDDIT_FOREIGN.Text
        brwYouTube.Navigate(sRedditPage)
    End Sub

    ''' <summary>
    ''' Follows the same pattern, loading its listing page in brwYouTube.
    ''' </summary>
    Private Sub REDDIT_TVSHOWS_YOUTUBE_Click(sender As Object, e As EventArgs) Handles REDDIT_TVSHOWS_YOUTUBE.Click
        eval(REDDIT_TVSHOWS_YOUTUBE.Text)
        sRedditPage = "http://www.reddit.com/r/fulltvshowsonyoutube/new/"
        sPageTitle = REDDIT_TVSHOWS_YOUTUBE.Text
        brwYouTube.Navigate(sRedditPage)
    End Sub

End Class
