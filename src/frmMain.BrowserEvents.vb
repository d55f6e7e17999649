' Handles the main form's embedded browser events, the record button and its retry timer, the page
' pickers for the listing panes, and several help and navigation buttons. Navigation events on
' brwMain and brwYouTube switch the refresh buttons between a busy image and the reload image, set
' bDocumentCompleted, and copy the brwYouTube page title into frmCatch.cmbSave while that form is
' shown. Recording state is held in btnRip.ForeColor: Lime is idle, Yellow is searching for a
' stream, and Crimson is a recording under way. btnRip_Click starts timNewVid, and each of its
' ticks counts one search try in iLoadRecentTempCnt. Most handlers discard errors with Err.Clear
' or On Error Resume Next, so a failing step leaves the interface as it was instead of raising.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets bDocumentCompleted as soon as brwMain finishes navigating, before DocumentCompleted
    ''' fires, and restores the reload image. Any exception, for example from closing frmResponse,
    ''' is discarded so the flag may stay unset.
    ''' </summary>
    Private Sub brwMain_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles brwMain.Navigated
        Try
            frmResponse.Close()
            btnRefresh.Image = My.Resources.Button_Reload
            btnRefresh.ToolTipText = "Refresh"
            bDocumentCompleted = True
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Function convertLink(ByVal link As String) As String

        ' "&" and "=" must be decoded before the cut below, because the cut pattern is written
        ' with them already decoded; in the other order "%26http.startparam%3Dstart" would never
        ' match.
        link = Replace(link, "%3A", ":")
        link = Replace(link, "%2F", "/")
        link = Replace(link, "%3F", "?")
        link = Replace(link, "%26", "&")
        link = Replace(link, "%3D", "=")
        ' %0A becomes a line break so that a line break followed by the start parameter can be cut
        ' as one piece. The next step then drops every remaining line break.
        link = Replace(link, "%0A", vbLf)
        link = Replace(link, vbLf & "&http.startparam=start", "")
        link = Replace(link, vbLf, "")
        Return link

    End Function
    ''' <summary>
    ''' Shows the busy image while brwYouTube navigates. DoEvents lets the button repaint before the
    ''' navigation goes on.
    ''' </summary>
    Private Sub brwYouTube_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwYouTube.Navigating
        Try
            btnYTRefresh.Image = My.Resources.busy
            btnYTRefresh.ToolTipText = "Receiving data from the NET .."
            My.Application.DoEvents()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            ' Only the first name is matched ignoring case; the others must match the URL's case
            ' exactly. While the pane shows the "Enter a Page or File Name" page, a link to one of
            ' these pages is started again as a fresh Navigate, the original navigation is
            ' cancelled, and the URL is kept in sRedditPage. The fresh Navigate, already kept there,
            ' goes through.
            If brwYouTube.DocumentTitle.ToString = "Enter a Page or File Name" And e.Url.ToString <> sRedditPage And (InStr(UCase(e.Url.ToString), UCase("fullmoviesongoogle")) > 0 Or InStr(e.Url.ToString, "fulltvshowsonvimeo") > 0 Or InStr(e.Url.ToString, "Fullmoviesonvimeo") > 0 Or InStr(e.Url.ToString, "kungfuonyoutube") > 0 Or InStr(e.Url.ToString, "fullmoviesonyoutube") > 0 Or InStr(e.Url.ToString, "FullMovieonViooz") > 0 Or InStr(e.Url.ToString, "fulltvshowsonyoutube") > 0 Or InStr(e.Url.ToString, "FullMoviesonSockshare") > 0 Or InStr(e.Url.ToString, "fullforeignmovies") > 0 Or InStr(e.Url.ToString, "FullMoviesDailyMotion") > 0) Then
                sRedditPage = e.Url.ToString
                brwYouTube.Navigate(sRedditPage)
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub
    ''' <summary>
    ''' Restores the reload image once brwYouTube has navigated, then syncs the address box with the
    ''' URL actually reached, which can differ from the one typed after a redirect.
    ''' </summary>
    Private Sub brwYouTube_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles brwYouTube.Navigated
        Try
            btnYTRefresh.Image = My.Resources.Button_Reload
            btnYTRefresh.ToolTipText = "Refresh"
            My.Application.DoEvents()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            cmbYTUrl.Text = brwYouTube.Url.ToString
            btnYTRefresh.Image = My.Resources.Button_Reload
            btnYTRefresh.ToolTipText = "Refresh"
            ' An empty title is skipped so it does not blank a save name already in
            ' frmCatch.cmbSave.
            If Not (brwYouTube.DocumentTitle.ToString = "") Then
                If frmCatch.Visible Then
                    frmCatch.cmbSave.Text = brwYouTube.DocumentTitle.ToString
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Acts on the button's colour: Lime starts a stream search, Yellow cancels the search, and
    ''' Crimson asks before cancelling a recording in progress. Any other colour does nothing.
    ''' </summary>
    Private Sub btnRip_Click(sender As Object, e As EventArgs) Handles btnRip.Click
        Try
            If btnRip.ForeColor = Color.Lime Then
                My.Application.DoEvents()
                timNewVid.Enabled = True
                sLastRipCatch = ""
                My.Application.DoEvents()
                ' Turning timRefresh off and on again restarts its interval from zero, so its
                ' first tick comes a full interval after recording starts.
                timRefresh.Enabled = False
                btnRip.ForeColor = Color.Yellow
                btnRip.Text = "Search 1 of 4 trys for FLASH video playing .."
                timRefresh.Enabled = True
                eval("RECORDING STARTED")
            ElseIf btnRip.ForeColor = Color.Yellow Then
                btnRip.ForeColor = Color.Lime
                btnRip.Text = "RECORD"
                CancelRip()
            ElseIf btnRip.ForeColor = Color.Crimson Then

                Dim MbRes As MsgBoxResult
                MbRes = MsgBox("Click YES -To CONTINUE AND FINISH RECORDING - STREAM IS NOT FINISHED." + vbCrLf + vbCrLf + "Click NO - to CANCEL this RECORDING.", vbYesNo, "Continue / Cancel RECORDING?")

                ' YES leaves the recording and the button untouched. NO cancels, returns the
                ' button to the idle Lime state and hides it.
                If MbRes = vbYes Then
                    Exit Sub
                Else
                    CancelRip()
                    btnRip.ForeColor = Color.Lime
                    btnRip.Text = "RECORD"
                    btnRip.Visible = False
                End If
            End If
        Catch
            ' The failure is logged through eval with its description before being cleared, so the
            ' click never raises.
            eval("ERROR btnRip_Click: " & Err.Description)
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Each tick is one stream-search try. The handler turns its own timer off on every path that
    ''' reaches a try, so it does not fire again unless the timer is re-enabled.
    ''' </summary>
    Private Sub timNewVid_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timNewVid.Tick
        ' With Resume Next a failing step, such as a form that cannot be reached, is skipped and
        ' the remaining steps still run.
        On Error Resume Next

        ' Turning auto record off stops the search at the next tick, whatever the button state.
        If bAutoRecord = False Then
            timNewVid.Enabled = False
            CancelRip()
            Exit Sub
        End If

        ' Only the Yellow searching state does any work. In the idle or recording states a tick
        ' with bAutoRecord set changes nothing.
        If btnRip.ForeColor = Color.Yellow Then ' no recording yet

            ShutOFFYouTube()
            timNewVid.Enabled = False
            ' Counts tries up from its current value. Example from 0: the ticks that make it 1, 2
            ' and 3 each call LoadRecentTemp, and the tick that makes it 4 gives up below.
            iLoadRecentTempCnt = iLoadRecentTempCnt + 1
            btnRip.Text = "Search " & iLoadRecentTempCnt.ToString & " of 4 trys for FLASH video playing .. (Click To Cancel) "
            If frmStreamer.Visible Then
                frmStreamer.lblRecStatus.Text = "LOOKING FOR RECORDABLE STREAM: Re-Start Recording if necessary - " & iLoadRecentTempCnt.ToString & " of 4 trys .. (Click To Cancel)"
                frmStreamer.lblRecStatus.Visible = True
                fTip.Hide()
            End If

            If iLoadRecentTempCnt >= 0 And iLoadRecentTempCnt <= 3 Then

                ' While a process named ddmservice runs, the try ends without calling
                ' LoadRecentTemp. The rip is cancelled and the notice shown only if frmStreamer is
                ' visible; otherwise the tick just exits.
                If bProcIsRunning("ddmservice") Then
                    If (frmStreamer.Visible = True) Then
                        CancelRip()
                        frmStreamer.lblRecStatus.Visible = True
                        frmStreamer.lblRecStatus.Text = "DIVX VIDEO PLAYING - RECORD OPTION NOT AVAILABLE"
                        fTip.Show()
                        fTip.Msg.Text = "DIVX VIDEO PLAYING - RECORDING NOT AVAILABLE - TO SAVE THIS VIDEO SET THE DIVX PLAYER 'PREFERENCES' ON THIS PAGE TO 'AUTO-SAVE' ALL VIDEOS OR USE THE 'SAVE VIDEO AS' DIVX PLAYER OPTION WHEN THE VIDEO STREAMING COMPLETES."
                    End If
                    Exit Sub
                End If

                LoadRecentTemp()
            End If

            ' Past the third try the search stops and the not-found status is shown on
            ' frmStreamer.
            If iLoadRecentTempCnt > 3 Then
                CancelRip()

                frmStreamer.lblRecStatus.Text = "STREAM NOT FOUND - For DivX set Player Preferences->Auto Save - OR Try OPTIONS-> Re-Start Recording"
                frmStreamer.lblRecStatus.Visible = True

            End If
        End If

    End Sub
    ''' <summary>
    ''' The bStartUp and bClosingProgram guards stop list changes made while the form is starting or
    ''' closing from starting a navigation.
    ''' </summary>
    Private Sub cmbPutlocker_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPutlocker.SelectedIndexChanged
        On Error Resume Next
        If bStartUp Then Exit Sub
        If bClosingProgram Then Exit Sub
        theBrowser = brwMain
        ' SelectedIndex is zero-based, so the page number is SelectedIndex + 1: index 2 gives PG3.htm.
        brwPutlocker.Navigate("http://www.fenlevo.com/braneDor/PUTLOCKER/N/PG" & (cmbPutlocker.SelectedIndex + 1) & ".htm")
    End Sub
    Private Sub cmbVeeHD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVeeHD.SelectedIndexChanged
        On Error Resume Next
        If bStartUp Then Exit Sub
        If bClosingProgram Then Exit Sub
        theBrowser = brwMain
        ' An index of -1, when nothing is selected, builds a request for PG0.htm.
        brwVeeHD.Navigate("http://www.fenlevo.com/braneDor/VEEHD/N/PG" & (cmbVeeHD.SelectedIndex + 1) & ".htm")
    End Sub
    Private Sub cmbStageVU_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStageVU.SelectedIndexChanged
        On Error Resume Next

        If bStartUp Then Exit Sub
        If bClosingProgram Then Exit Sub
        theBrowser = brwMain
        ' Same page rule as the other pickers: the selected index plus one gives the page number.
        brwStageVU.Navigate("http://www.fenlevo.com/braneDor/STAGEVU/N/PG" & (cmbStageVU.SelectedIndex + 1) & ".htm")
    End Sub
    ''' <summary>
    ''' On the display-change message, every open form whose Name does not contain "frmNewVid" is
    ''' minimized, this form included. The message is then always passed to the base WndProc so
    ''' normal window handling still runs.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_DISPLAYCHANGE
                Try
                    Dim frmOpen As Form
                    For Each frmOpen In My.Application.OpenForms
                        If Not InStr(frmOpen.Name, "frmNewVid") > 0 Then
                            frmOpen.WindowState = FormWindowState.Minimized
                        End If
                    Next
                Catch ex As Exception
                    Err.Clear()
                End Try

        End Select
        MyBase.WndProc(m)

    End Sub
    Private Sub Vers_Click(sender As Object, e As EventArgs) Handles Vers.Click
        On Error Resume Next
        ' Opens the site in the system's default browser only if the user answers YES.
        If MsgBox("Click YES to visit FenleVo.com to download the latest version of braneDor. (If the browser does not open then open an external browser and visit http://www.FenleVo.com)", vbYesNo, "Visit FenleVo.com") = vbYes Then
            Process.Start("http://www.FenleVo.com/index.htm")
            My.Application.DoEvents()
        End If
    End Sub
    Private Sub brwVeeHD_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwVeeHD.DocumentCompleted
        On Error Resume Next
        theBrowser = brwMain
        ' Appends scrollbar colours to the page body's existing inline style. The leading ";"
        ' keeps them apart from any declarations already there. Resume Next covers a page with no
        ' document or body.
        With Me.brwVeeHD.Document.Body
            .Style &= ";scrollbar-arrow-color: white;scrollbar-base-color: black;"
        End With

    End Sub
    Private Sub brwStageVU_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwStageVU.DocumentCompleted
        On Error Resume Next
        ' Same as the brwVeeHD handler: theBrowser is pointed back at brwMain and the scrollbar
        ' style is appended.
        theBrowser = brwMain
        With Me.brwStageVU.Document.Body
            .Style &= ";scrollbar-arrow-color: white;scrollbar-base-color: black;"
        End With

    End Sub
    Private Sub brwPutlocker_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwPutlocker.DocumentCompleted
        On Error Resume Next
        ' Same scrollbar styling for the brwPutlocker pane.
        theBrowser = brwMain
        With Me.brwPutlocker.Document.Body
            .Style &= ";scrollbar-arrow-color: white;scrollbar-base-color: black;"
        End With
    End Sub
    Private Sub brwWootly_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwWootly.DocumentCompleted

        ' Same styling as the other listing panes, but this handler has no error handler of its
        ' own.
        theBrowser = brwMain
        With Me.brwWootly.Document.Body
            .Style &= ";scrollbar-arrow-color: white;scrollbar-base-color: black;"
        End With

    End Sub
    Private Sub brwMain_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwMain.DocumentCompleted
        On Error Resume Next

        ' Closes frmResponse only if it is shown, then restores the reload button.
        If frmResponse.Visible Then
            frmResponse.Close()
        End If

        btnRefresh.Image = My.Resources.Button_Reload
        btnRefresh.ToolTipText = "Refresh"
        If bAppTips Then
            ' The VIOOZ tip is matched ignoring case. The general tip is shown only when neither
            ' frmStreamer nor the tip window is already visible.
            If InStr(UCase(brwMain.Url.ToString), "VIOOZ") > 0 Then
                fTip.Show()
                fTip.Msg.Text = "Tips: VIOOZ SCROLLBAR NOT WORKING? DOUBLE CLICK THE SCROLLBAR AND HOLD DOWN THE MOUSE BUTTON or use your mouse scroll wheel.  When recording, select the highest video quality on the player, if it's an HD Movie (green square upper right of the movie image link).  Then Use Options -> Cancel Recording, Re-start Recording to get the BEST quality playback."
            Else
                If bAppTips And frmStreamer.Visible = False And fTip.Visible = False Then
                    fTip.Show()
                    fTip.Msg.Text = "TIP:  You can use ALL features of braneDor Desktop simultaneously now. Play a Youtube Music video album and/or watch a HULU TV show and/or use the Video Player and/or use the File converter, && Use Facebook Features with braneDor Desktop WHILE Recording a video (Just Pause, Mute and minimize the Streamer && Recorder or any other feature while using it. YOU are in control!)"

                End If

            End If
        End If

        ' Appends the same scrollbar colours used by the listing panes to brwMain's page.
        With Me.brwMain.Document.Body
            .Style &= ";scrollbar-arrow-color: white;scrollbar-base-color: black;"
        End With
        Dim strOldUrl As String
        ' Err.Number holds the first failure anywhere in this handler under Resume Next, for
        ' example a page with no body when the site could not be reached. Any such failure is
        ' treated as an unreachable URL.
        If Err.Number <> 0 Then

            ' The old URL is read before brwMain moves to the local STOPPED page, so the retry can
            ' go back to it.
            strOldUrl = brwMain.Url.ToString
            brwMain.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
            Err.Clear()
            Dim MbRes As MsgBoxResult
            MbRes = MsgBox("The URL:" & vbCrLf & vbCrLf & strOldUrl & vbCrLf & vbCrLf & "Could not be reached." & vbCrLf & vbCrLf & "Click YES - to try to reach it again", vbYesNo, "No Domain")
            If MbRes = vbYes Then
                ' Stop cancels the STOPPED page load before the old URL is requested again.
                brwMain.Stop()
                brwMain.Navigate(strOldUrl)
                My.Application.DoEvents()
            End If
        End If
    End Sub
    Private Sub brwYouTube_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles brwYouTube.DocumentCompleted

        ' Static keeps the last URL between calls to this handler.
        Static sCurrentWebPage As String
        Try
            cmbYTUrl.Text = brwYouTube.Url.ToString
            btnYTRefresh.Image = My.Resources.Button_Reload
            btnYTRefresh.ToolTipText = "Refresh"
            ' A page containing "HTTP 403 Forbidden" sends the pane back one page and shows a
            ' message. Exit Try skips the rest of the block, but the flag and title steps below
            ' still run.
            If InStr(brwYouTube.DocumentText, "HTTP 403 Forbidden") > 0 Then

                brwYouTube.GoBack()
                MsgBox("I'm sorry, the server where this video is locate has forbiddenn access to all except YouTube.com.  The video cannot be downloaded with braneDor.  Your video has been re-started for you.")
                Exit Try
            End If
            If InStr(brwYouTube.DocumentText, "Sorry about that.") > 0 And (Not frmStreamer.Visible) Then
                If Not sCurrentWebPage = brwYouTube.Url.ToString Then
                    sCurrentWebPage = brwYouTube.Url.ToString

                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

        ' Set outside the Try so it is set even when reading the page fails.
        bDocumentCompleted = True

        If Not (brwYouTube.DocumentTitle.ToString = "") Then
            If frmCatch.Visible Then
                frmCatch.cmbSave.Text = brwYouTube.DocumentTitle.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the player's default page only when frmPlayer is hidden, so a page already playing is
    ''' left alone. The player is restored if minimized and shown otherwise.
    ''' </summary>
    Private Sub btnShowPlayer_Click(sender As Object, e As EventArgs) Handles btnShowPlayer.Click
        If frmPlayer.Visible = False Then
            frmPlayer.brwFlv.Navigate(DataPath() & "\SupportFiles\Default.html")
        End If
        Me.WindowState = FormWindowState.Minimized
        If frmPlayer.WindowState = FormWindowState.Minimized Then
            frmPlayer.WindowState = FormWindowState.Normal
        Else
            frmPlayer.Show()
        End If
    End Sub
    ''' <summary>
    ''' Clicking the status label cancels the rip, logs the click and closes frmSave. Resume Next
    ''' lets the later steps run if an earlier one fails.
    ''' </summary>
    Private Sub lblRecStatus_Click(sender As Object, e As EventArgs) Handles lblRecStatus.Click

        On Error Resume Next
        CancelRip()
        eval("frmMain Record Status clicked - canceled rip")
        frmSave.Close()
    End Sub

    Private Sub btnQualityHelp_Click(sender As Object, e As EventArgs) Handles btnQualityHelp.Click
        ' Logs the view, then hands a fixed HTML help text to HelpMe.
        eval("Main quality help viewed")
        HelpMe("WELCOME - Getting Started", "How to get the best braneDor video response : <br><br>You can view videos at any screen resolution on your PC, BUT for best video response it is recommended that you run braneDor at the higest screen resolution of your computer.<br><br>Development Environment:<br><br> braneDor was developed in Windows 8 on an 'average' HP 64 bit Laptop with an AMD A8-4500M APU with Radeon(tm) HD Graphics with 4 gb of ram.   An HDMI connection to a Vizio 36 inch HDTV is used.   A broadband DSL download speed of  4.0 Mbps and upload speed of 1.0 Mbps MAX is used.   I mention these specs only to give you a feel of how I use the program. <br><br> The program has also been tested on a 6 year old Windows Vista AMD HP machine successfully with an RGB connection to the Vizio HDTV.  <br><br>The point is, that using the highest resolution over HDMI will give you the best video performance.  I develop the program with the laptop in 1024X768 resolution, but when running it to view video, I change the resolution to 1920X1080 (through HDMI) and use the ZOOM buttons as necessary for the embedded browser windows and maximize the playback window.   My actual laptop's highest screen resolution is 1600X900 but, since it can be setup with multiple displays (the laptop display 1600X900 the Vizio has 1920X1080 1080p/i) I use the Vizio screen.<br><br>By using the dual screen option of the laptop and the HDMI connection, I can set it to display with the Laptop screen off and screen lid closed to the 1920X1080 1080p/i Vizio screen.   You will get best perfomance using the FULL SCREEN on the player/streamer at 1920X1080 p/i resolution (or YOUR COMPUTER'S max screen resolution) with HDMI to an HDTV. <br><br>  If you don't know how to change your screen resolution, close braneDor BEFORE you change resolution and then right click the desktop and select the highest screen resolution option.  If you are connected through HDMI to an HDTV the 1920X1080 1080p/i screen will be available to you as well.  After setup re-start braneDor. Use the ZOOM buttons as necessary to see the braneDor's embedded browsers' info in the program.  <br><br>RECORDING: <br><br> IF the program can record a video while streaming, recording status will appear at the TOP of the  window.   You can CANCEL THE RECORDING at anytime by clicking the recording status or during the 'Coundown to save the video' window that will appear when streaming is completed.   The data for the recording is NOT saved to your computer until video streaming is completed.  <br><br>The Recording function has been tested with IE 8, 9 and 10.  If you are having recording issues clear your IE cache and/or make sure your virus program is not blocking the recording.  Also, sometimes re-installing IE (Internet explorer) will fix the issue.<br><br>  RECORDED FILES: <br><br> A unique file name is given to each recording.  You can change the recording filename at anytime while the recording is in progress by typing in your filename in the 'save to' textbox at the top of the window.  <br><br>CLICK THE X TO CLOSE THIS WINDOW.", 800, 600)
    End Sub

    Private Sub btnHelpVids_Click(sender As Object, e As EventArgs) Handles btnHelpVids.Click
        eval("Main YouTube help videos viewed")
        ' gotoYoutube runs before brwYouTube is sent to the help channel, and frmRegister is
        ' closed if open so the help can be seen.
        gotoYoutube()
        brwYouTube.Navigate("http://www.youtube.com/user/FenleVo")
        If frmRegister.Visible Then
            frmRegister.Close()
        End If
        MsgBox("On Youtube: Change the Video Quality to 720P and view videos WATCH FULL WINDOW or FULL SCREEN to SEE the help Details", vbInformation)
    End Sub

    Private Sub cmbYTUrl_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbYTUrl.KeyDown
        On Error Resume Next
        ' On Enter, an address on one of these hosts opens in the main browser. Only stagevu is
        ' matched ignoring case.
        If e.KeyCode = Keys.Enter And (InStr(1, cmbYTUrl.Text, "levidia.ch") > 0 Or InStr(1, cmbYTUrl.Text, "viooz.ac") > 0 Or InStr(1, cmbYTUrl.Text, "facebook.com") > 0 Or InStr(1, UCase(cmbYTUrl.Text), UCase("stagevu.com")) > 0 Or InStr(1, cmbYTUrl.Text, "veehd.com") > 0) Then
            ' ShowSelectedVideo runs after the main browser starts loading. Exit Sub keeps the
            ' same address from also being loaded into brwYouTube.
            brwMain.Navigate(cmbYTUrl.Text)
            ShowSelectedVideo()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            ' Any other address entered with Enter loads in brwYouTube.
            brwYouTube.Navigate(cmbYTUrl.Text)
        End If

    End Sub

    Private Sub btnMoviesAndTV_Click(sender As Object, e As EventArgs) Handles btnMoviesAndTV.Click
        eval("Selected Movies And TV - Pre-selected movies")
        ' ShowMoviesAndTV runs first. Then each listing pane still on the local STOPPED page is
        ' sent back to its first page, and panes showing any other page are left as they are.
        ShowMoviesAndTV()

        If InStr(brwVeeHD.Url.ToString, "STOPPED.htm") > 0 Then
            brwVeeHD.Navigate("http://www.fenlevo.com/braneDor/VEEHD/N/Pg1.htm")
        End If
        If InStr(brwStageVU.Url.ToString, "STOPPED.htm") > 0 Then
            brwStageVU.Navigate("http://www.fenlevo.com/braneDor/STAGEVU/N/Pg1.htm")
        End If
        If InStr(brwPutlocker.Url.ToString, "STOPPED.htm") > 0 Then
            brwPutlocker.Navigate("http://www.fenlevo.com/braneDor/PUTLOCKER/N/Pg1.htm")
        End If
        If InStr(brwWootly.Url.ToString, "STOPPED.htm") > 0 Then
            brwWootly.Navigate("http://www.fenlevo.com/braneDor/WOOTLY/N/PG1.htm")
        End If
    End Sub

End Class
