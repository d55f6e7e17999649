Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, on the first activation while bStartUp is still set. Clearing the flag first
    ''' keeps later activations from repeating this setup, and it also lets the combo handlers start
    ''' navigating.
    ''' </summary>
    Private Sub frmMain_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        On Error Resume Next

        If bStartUp Then
            bStartUp = False

            ' The version label is built from braneDor.exe in the application folder.
            Vers.Text = "Vers " & ModMain.sFileVersion(ModMain.AppPath() & "\braneDor.exe")



            ' Every pane starts on the local STOPPED.htm. Later, btnMoviesAndTV_Click resets only
            ' panes whose URL still holds STOPPED.htm to their first list page.
            brwYouTube.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
            brwVeeHD.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
            brwStageVU.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")


            brwPutlocker.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
            brwWootly.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
            brwFilmSearch.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")


            ModMain.sLastSelected = ModMain.DataPath & "\SupportFiles\STOPPED.htm"
            InitSearch()


            brwMain.Navigate(ModMain.DataPath & "\SupportFiles\STOPPED.htm")
            My.Application.DoEvents()
            ' The fetched text is used as the start address. When the reply is "NOTFOUND" or
            ' empty, the fixed VideoSites page is loaded instead.
            Dim sStartPage As String = GetStringResponse("http://videosites.example/MovieSiteStartup.txt", 3000)
            If sStartPage <> "NOTFOUND" And sStartPage <> "" Then
                brwMain.Navigate(sStartPage)
            Else
                brwMain.Navigate("http://www.videosites.example/VideoSites.aspx")

            End If


            ShowSelectedVideo()

            ModMain.eval("Program_Startup_Complete")


            ' The timers are enabled only after the start navigation has been queued. timNewVid's
            ' ticks then act on the record button state.
            timAlign.Enabled = True
            timRefresh.Enabled = True
            timNewVid.Enabled = True

            ModMain.eval("BRANEDOR opened")

        End If

    End Sub

    ''' <summary>
    ''' Int((3 * Rnd()) + 1) yields 1, 2 or 3. For example, Rnd 0.5 gives Int(2.5) = 2, which picks
    ''' the Viooz page. Case 1 leaves sRedditPage as it was, so brwMain loads whatever address it
    ''' already held.
    ''' </summary>
    Private Sub StartPage()

        On Error Resume Next


        ' A RedditLinks.htm left from an earlier run is deleted before a page is chosen.
        If My.Computer.FileSystem.FileExists(ModRipper.TmpPath & "\RedditLinks.htm") Then Kill(ModRipper.TmpPath & "\RedditLinks.htm")

        Randomize()
        Dim RANDNUM As Integer = Int((3 * Rnd()) + 1)

        Select Case RANDNUM
            Case 1
            Case 2
                ModMain.eval(REDDIT_VIOOZ.Text)
                ModMain.sRedditPage = "http://www.reddit.com/r/FullMovieonViooz/new/"
                ModMain.sPageTitle = REDDIT_VIOOZ.Text
            Case 3
                ModMain.eval(REDDIT_YOUTUBE.Text)
                ModMain.sRedditPage = "http://www.reddit.com/r/fullmoviesonyoutube/new/"
                ModMain.sPageTitle = REDDIT_YOUTUBE.Text

        End Select

        brwMain.Navigate(ModMain.sRedditPage)

        ShowSelectedVideo()

    End Sub

    ''' <summary>
    ''' Writes sData plus a line break to TmpPath\sFile and overwrites any file of that name. Under
    ''' On Error Resume Next, a failed write is skipped silently.
    ''' </summary>
    Private Sub saveParse(ByVal sData As String, ByVal sFile As String)
        On Error Resume Next

        Dim sNewHTML As String = ModRipper.TmpPath & "\" & sFile
        Dim objWriter As New System.IO.StreamWriter(sNewHTML)
        objWriter.WriteLine(sData)
        objWriter.Dispose()

    End Sub

    ''' <summary>
    ''' Splits TmpPath\VQ.txt into pages of 50 entries. Each entry runs from a "&lt;!--VS" marker to
    ''' just past the "--&gt;" of the following "--&gt;&lt;/td&gt;". Every page repeats the text
    ''' before the first 100% table and wraps its entries in a fresh table. For example, 120 entries
    ''' give PG1 (1 to 50), PG2 (51 to 100) and PG3 (101 to 120).
    ''' </summary>
    Private Sub doParse()

        Dim lCount As Integer
        Dim mCount As Integer
        Dim pos1 As Integer
        Dim pos2 As Integer
        Dim pos3 As Integer
        Dim posStart As Integer
        Dim posEnd As Integer
        Dim sPageHead As String
        Dim sUse As String
        Dim sSave As String
        Dim sEnding As String

        sUse = ModMain.sResult(ModRipper.TmpPath & "\VQ.txt")
        pos1 = InStr(sUse, "<table width=" & Chr(34) & "100%" & Chr(34) & "><tr><td>")
        sPageHead = Mid$(sUse, 1, pos1 - 1)
        pos2 = InStr(1, sUse, "<!--VS")
        pos1 = pos2
        ' posStart and posEnd bound the pending last page. posEnd moves forward with each marker
        ' found in the Else branch.
        posStart = pos1 : posEnd = InStr(pos1 + 1, sUse, "--></td>") + 3
        ' InStr returns 0 when no further marker exists, which ends the loop.
        Do Until pos2 <= 0 Or lCount >= 50
            lCount = lCount + 1
            ' On the 50th count, the entries from pos1 through the end of the entry at pos2 are
            ' written. The counter then resets, and the next page starts at the marker after pos3.
            If lCount = 50 Then
                mCount = mCount + 1
                lCount = 0
                pos3 = InStr(pos2 + 1, sUse, "--></td>") + 3
                sSave = sPageHead & "<table width=" & Chr(34) & "100%" & Chr(34) & "><tr><td>" & Mid$(sUse, pos1, pos3 - pos1) & "</td></tr></table></body></html>"
                saveParse(sSave, "PG" & mCount.ToString & ".htm")
                pos1 = InStr(pos3, sUse, "<!--VS")
                pos2 = pos1
                posStart = pos1
            Else
                pos2 = InStr(pos2 + 1, sUse, "<!--VS")
                If pos2 > 0 And lCount < 50 Then posEnd = InStr(pos2 + 1, sUse, "--></td>") + 3
            End If

        Loop

        ' Entries left after the last full page go to the next page number.
        sEnding = sPageHead & "<table width=" & Chr(34) & "100%" & Chr(34) & "><tr><td>" & Mid$(sUse, posStart, posEnd - posStart) & "</td></tr></table></body></html>"
        'save last one
        saveParse(sEnding, "PG" & (mCount + 1).ToString & ".htm")

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        On Error Resume Next

        ' A close during a recording is cancelled, and the form stays open untouched.
        If bIsRipping() Then
            e.Cancel = True
            Exit Sub
        End If




        timRefresh.Enabled = False
        frmRegister.Visible = False
        timAlign.Enabled = False
        timRefresh.Enabled = False
        timNewVid.Enabled = False
        ' While bClosingProgram is set, the combo SelectedIndexChanged handlers skip navigating.
        bClosingProgram = True

        ' li is saved as text in SupportFiles\l.
        Dim objWriter As New System.IO.StreamWriter(DataPath() & "\SupportFiles\l")
        objWriter.WriteLine(CStr(li))
        objWriter.Dispose()

        Kill(ModRipper.TmpPath & "\vli.htm")


        frmNOTES.Close()
        frmSave.Close()
        frmNewVid.Close()
        frmPlayer.Close()
        fTip.Close()
        frmRegister.Close()
        frmCatch.Close()
        frmMyLinks.Close()
        frmDownloader.Close()
        ' CloseStreamer runs before the streamer form is closed.
        With frmStreamer
            .CloseStreamer()
            .Close()
        End With

        killTemps()

        Me.WindowState = FormWindowState.Minimized
        My.Application.DoEvents()


        ' Screen restore runs last, after the form has been minimized and the events have been
        ' pumped.
        If bMAXEDSCREEN Then
            DO_NORMSCREEN()
            My.Application.DoEvents()
        End If

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next

        IMDB_Toolstrip.Renderer = New CustomProfessionalRenderer
        TS_ProgramTitleMenu.Renderer = New CustomProfessionalRenderer
        TS_MP4_FLV_Movies_and_TVShows_Title.Renderer = New CustomProfessionalRenderer
        TS_VideoStreamTitle.Renderer = New CustomProfessionalRenderer
        YTtoolstrip.Renderer = New CustomProfessionalRenderer
        SearchAndStream_Toolstrip.Renderer = New CustomProfessionalRenderer
        BraneDorOnline_Toolstrip.Renderer = New CustomProfessionalRenderer

        TSEarch1.Renderer = New CustomProfessionalRenderer
        TSEarch2.Renderer = New CustomProfessionalRenderer
        TSEarch3.Renderer = New CustomProfessionalRenderer
        TSearch4.Renderer = New CustomProfessionalRenderer
        TSearch5.Renderer = New CustomProfessionalRenderer

        ' Script in the pages of these five browsers can call this form's public members through
        ' window.external.
        brwMain.ObjectForScripting = Me
        brwVeeHD.ObjectForScripting = Me
        brwStageVU.ObjectForScripting = Me
        brwPutlocker.ObjectForScripting = Me
        brwWootly.ObjectForScripting = Me

    End Sub

    Private Sub btnConvertFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvertFiles.Click

        On Error Resume Next

        ' A minimized converter is restored; otherwise it is shown. The main form is then
        ' minimized in either case.
        If frmConvert.WindowState = FormWindowState.Minimized Then
            frmConvert.WindowState = FormWindowState.Normal
        Else
            frmConvert.Show()
        End If
        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Shared by the start-up and navigation paths. It points theBrowser and theBrowserTOZOOM at
    ''' brwMain, so zoom and browser actions target the main pane.
    ''' </summary>
    Public Sub ShowSelectedVideo()

        YOUTUBE.Visible = True
        btnSearchStreamAndRecord.Visible = True
        theBrowser = brwMain

        ' The movies panel is undocked as it is hidden, so the video stream panel alone fills the
        ' area.
        pnlMovies_and_TV.Dock = DockStyle.None
        pnlMovies_and_TV.Visible = False
        pnlVideoStream.Visible = True
        pnlVideoStream.Dock = DockStyle.Fill
        pnlVideoStream.BringToFront()
        theBrowserTOZOOM = brwMain
        BACKTOSUPPORT.Visible = False

    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click

        On Error Resume Next


        ' Moves only when history exists in that direction. The CanGo*Changed handlers keep the
        ' buttons' enabled state in step with this.
        If brwMain.CanGoForward Then
            brwMain.GoForward()
        End If

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        On Error Resume Next


        If brwMain.CanGoBack Then
            brwMain.GoBack()
        End If

    End Sub

    Private Sub brwMain_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles brwMain.CanGoBackChanged
        Try
            btnBack.Enabled = brwMain.CanGoBack
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub brwMain_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles brwMain.CanGoForwardChanged
        Try
            btnForward.Enabled = brwMain.CanGoForward
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        On Error Resume Next

        Me.brwMain.Refresh()


    End Sub

    Private Sub stopNetPortal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopNetPortal.Click

        On Error Resume Next

        ' Loading the local STOPPED.htm replaces the current page, which ends whatever it was
        ' loading or playing.
        brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
    End Sub


End Class
