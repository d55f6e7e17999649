' Hosts an embedded browser, brwFlv, for playing streamed video pages. It filters the browser's
' navigations, rewrites some pages into local HTML files, and drives recording through
' module-level state it shares with other forms. Each navigation first passes through
' PreNavbrwFlv, which can cancel it. Navigated then enables Timer2, which keeps passing the
' current URL to CheckForAndPlayVideo; that method picks saveAsName from the page title and may
' write a page under TmpPath and load it. Many handlers share bIsRipping(), CancelRip(),
' saveAsName and the ForeColor of frmMain.btnRip, where yellow and lime mark recording states.
' Playback is halted by loading STOPPED.htm from DataPath().
Imports System.IO

Public Class frmStreamer
    ''' <summary>
    ''' Holds the negated position of the press point, captured by the MouseDown handlers. The
    ''' MouseMove handlers add it to the screen cursor position, so the form keeps the same grab
    ''' point under the cursor. Example: a press at client (20,10) stores (-20,-10); with the cursor
    ''' at screen (500,300) the form moves to (480,290).
    ''' </summary>
    Dim mouse_offset As Point
    Private lastFolder As String = DefaultStorage
    Private Const Olecmdf_supported As Integer = 1
    Private Const olecmdf_enabled As Integer = 2

    ''' <summary>
    ''' Runs only while the left button is held and uses the same arithmetic as the form's
    ''' MouseMove. The offset comes from MoviePlayerToolbar_MouseDown, which has already subtracted
    ''' the toolbar's Left and Top.
    ''' </summary>
    Private Sub MoviePlayerToolbar_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoviePlayerToolbar.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mp As Point = MousePosition
            mp.Offset(mouse_offset.X, mouse_offset.Y)
            Location = mp
        End If
    End Sub

    ''' <summary>
    ''' While bClosingProgram is set, the form closes without cleanup. While bIsRipping() is true,
    ''' the close is cancelled so the form and its browser stay alive. Otherwise CloseStreamer tears
    ''' down playback and the main window is restored. Because of On Error Resume Next, a failing
    ''' step is skipped and the remaining steps still run.
    ''' </summary>
    Private Sub frmStreamer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next

        If bClosingProgram Then Exit Sub
        If bIsRipping() Then
            e.Cancel = True
            Exit Sub
        End If
        CloseStreamer()
        frmMain.WindowState = Windows.Forms.FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Choosing Cancel returns before anything changes. On OK, the menu item is disabled before
    ''' DO_MAXSCREEN runs so it cannot be triggered twice, and the form is returned to Normal after
    ''' the resolution change.
    ''' </summary>
    Private Sub MAXSCREEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAXSCREEN.Click
        If MsgBox("CLICK CANCEL TO EXIT THIS OPTION OR PLEASE READ CAREFULLY BEFORE CLICKING OK !!" & vbNewLine & vbNewLine & " IF YOU CLICK OK YOUR SCREEN RESOLUTION WILL BE SET TO ITS MAXIMUM RESOLUTION.  THIS WILL MAXIMIZE AND MAY UPSCALE VIDEO QUALITY. Use FULL SCREEN for your videos if you wish and adjust your monitor as necessary. You can use 'Exit MAXSCREEN' if you wish to return to your previous settings.  Also, you may need to adjust the ZOOM controls for browser windows when moving back and forth between MAX and NORM resolutions. When you CLOSE the program your Screen Resolution will be automatically re-set BACK to WHERE IT WAS BEFORE YOU SET MAXSCREEN." & vbNewLine & vbNewLine & "If you are using an HDMI connection to your HD TV you might want to make adjustments to your HDTV to maximize viewing in 720P or 1080P screen size which is normally 1920X1080. NOTE: MAX SCREEN SIZE might be different than 1920X1080 for your PC. THIS MAY OR MAY NOT WORK FOR YOUR INDIVIDUAL NEEDS.", MsgBoxStyle.OkCancel, "SWITCH TO MAX SCREEN RESOLUTION?") = MsgBoxResult.Cancel Then Exit Sub

        ' Placed after the dialog, so only the resolution steps below have their errors
        ' suppressed.
        On Error Resume Next
        MAXSCREEN.Enabled = False

        DO_MAXSCREEN()
        WindowState = Windows.Forms.FormWindowState.Normal
        eval("MAX SCREEN SELECTED")
    End Sub
    ''' <summary>
    ''' Mirrors MAXSCREEN_Click without a confirmation dialog: the item is disabled, DO_NORMSCREEN
    ''' runs, the window state is reset and the choice is passed to eval.
    ''' </summary>
    Private Sub NORMSCREEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NORMSCREEN.Click
        On Error Resume Next
        NORMSCREEN.Enabled = False

        DO_NORMSCREEN()
        WindowState = Windows.Forms.FormWindowState.Normal
        eval("NORM SCREEN SELECTED")
    End Sub
    ''' <summary>
    ''' The same custom renderer is applied to both tool strips. When the browser has no URL yet, it
    ''' is sent to the local stopped page so it does not start empty.
    ''' </summary>
    Private Sub frmStreamer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        TS_STREAMER.Renderer = New CustomProfessionalRenderer
        MoviePlayerToolbar.Renderer = New CustomProfessionalRenderer
        MoviePlayerToolbar.Renderer = New CustomProfessionalRenderer


        If brwFlv.Url Is Nothing Then
            brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        End If
        ' Processes pending window messages, so the navigation queued above starts before Load
        ' returns.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause; New attaches it with AddHandler. It stores the negated
    ''' client coordinates of the press for the MouseMove handlers.
    ''' </summary>
    Private Sub frmStreamer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        mouse_offset = New Point(-e.X, -e.Y)
    End Sub

    ''' <summary>
    ''' The event's X and Y are relative to the toolbar, so the toolbar's Left and Top are
    ''' subtracted as well to make the offset relative to the form. Example: with the toolbar at
    ''' Left 40, Top 0, a press at (10,5) stores (-50,-5).
    ''' </summary>
    Private Sub MoviePlayerToolbar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        mouse_offset = New Point(-e.X - MoviePlayerToolbar.Left, -e.Y - MoviePlayerToolbar.Top)
    End Sub

    Private Sub frmStreamer_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mp As Point = MousePosition
            mp.Offset(mouse_offset.X, mouse_offset.Y)
            Location = mp
        End If
    End Sub
    ''' <summary>
    ''' Shared teardown used by FormClosing, by Timer1 and by the Abort choice in brwFlv_Navigated.
    ''' It does nothing while bIsRipping() is true. Otherwise it closes frmNewVid, kills any process
    ''' named "ddmservice", then loads the stopped page to halt playback. Any failing step is
    ''' skipped.
    ''' </summary>
    Public Sub CloseStreamer()
        On Error Resume Next

        If bIsRipping() Then Exit Sub
        If frmNewVid.Visible Then frmNewVid.Close()
        If bProcIsRunning("ddmservice") Then
            killProc("ddmservice")
            ' Lets the process kill be processed before the browser navigates away.
            Application.DoEvents()
        End If
        brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")

    End Sub

    ''' <summary>
    ''' Acts only while lblRecStatus still shows the idle prompt. The label is then emptied and set
    ''' to text-only display before frmNewVid opens, so a second click finds a different text and
    ''' does nothing.
    ''' </summary>
    Private Sub btnStartRecording_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartRecording.Click
        On Error Resume Next

        If lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM" Then
            lblRecStatus.DisplayStyle = ToolStripItemDisplayStyle.Text
            lblRecStatus.Text = ""
            frmNewVid.Show()
        End If
    End Sub
    ''' <summary>
    ''' The form is shown before its text is set. The help text includes the current DefaultStorage
    ''' folder, so it reflects that value at click time.
    ''' </summary>
    Private Sub btnRecordingHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordingHelp.Click
        frmHelp.Show()
        frmHelp.HelpTxt.Text = "THE RECORDING PROCESS:" & vbNewLine & vbNewLine & "If you click 'START the Recording procees' the program will search for a FLASH MP4 or FLV cache file that is being updated by your operating system using this program's browser OR your Internet Explorer Browser (Vers 9.0 or greater).   If the cache file is found containing the video data of the video you are streaming it will monitor the size of the data until the cache file is completed.   Completion of cache file should occur BEFORE the video stops playing.  This usually occurs about half way through watching the video, but depends on how fast the video's web server is streaming the video.   After the cache file is built by your operating system a countdown prompt will appear at the bottom of your screen BEFORE the cache file video data is saved to the folder: " & DefaultStorage & vbNewLine & "" & vbNewLine & "You can CANCEL saving the video during the COUNTDOWN TO SAVE or at anytime during the recording process.  A default file name will be supplied that you can edit BEFORE the recording is saved if you wish.   If you are NOT using your Internet Explorer browser to record your video please CLOSE ALL Internet Explorer Browsers BEFORE you START Recording.   Only ONE MP4 or FLV video should be streaming when you START Recording." & vbNewLine & vbNewLine & "NOTE: This program does NOT record DivX videos.  The FREE DivX Web Player from DivX.com must be installed on your computer to stream / save DivX videos.  Adjust the 'Preferences' of the DivX Web Player while the DivX video is streaming to Save DivX videos." & vbNewLine & vbNewLine & "TROUBLE SHOOTING : DO NOT USE THE WEB VIDEO PLAYER'S CONTROLS TO SCAN FORWARD OR BACK IN THE VIDEO BEFORE CLICKING THE RECORD BUTTON OR WHILE THE RECORDING IS BEING PROCESSED.  DOING THIS WILL CAUSE THE RECORDING TO SAVE AN INCOMPLETE VIDEO BY STARTING THE COUNTDOWN PROCESS PREMATURALLY.  NOTE: IF THE VIDEO STREAM IS NOT FOUND IT MAY NOT BE RECORDABLE BY THIS PROGRAM." & vbNewLine & vbNewLine & "OTHER TIPS:   USE THE OPTION 'Help! the Recording won't start!' TO CLEAR YOUR CACHE, CLICK THE 'Refresh the Video' BUTTON TO RE-START THE VIDEO , AND THEN USE THE OPTION 'RE-START RECORDING'.  IF ALL ELSE FAILS, CLICK THE WEB PAGE LINK WHERE YOU FOUND THE VIDEO TO START THE VIDEO AGAIN AND TO START BUILDING A FRESH NEW CACHE FILE AND THEN CLICK THE RECORD BUTTON AGAIN."

    End Sub
    Private Sub lblRecStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRecStatus.Click

        ' The same literal decides whether the Start and Help items are shown. Keep it in step
        ' with the designer text and the check in btnStartRecording_Click.
        If lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM" Then
            btnRecordingHelp.Visible = True
            btnStartRecording.Visible = True
        Else
            btnRecordingHelp.Visible = False
            btnStartRecording.Visible = False
        End If
        ' The cancel steps below run only when bIsRipping() returns False. The Start and Help
        ' visibility above is updated in every case.
        If bIsRipping() Then Exit Sub
        CancelRip()
        eval("frmStreamer Record Status clicked - canceled rip")
        frmSave.Close()


    End Sub
    ''' <summary>
    ''' Returns the browser's document title after FilteredName, the same filter this form applies
    ''' to the names typed for recordings.
    ''' </summary>
    Public Function GetPageTitle() As String

        Return FilteredName(brwFlv.DocumentTitle.ToString)

    End Function

    ''' <summary>
    ''' Returns early during start-up and shutdown. The zoom is read back from lblZoom with the
    ''' percent sign removed, e.g. "125%" becomes "125" and CInt gives 125. The browser's ActiveX
    ''' object is late bound as Object, so ExecWB is resolved at run time. Any failure, including a
    ''' non-numeric label such as the "ERROR" text that setZOOM can leave, lands in Catch and is
    ''' passed to eval.
    ''' </summary>
    Private Sub cmbZoom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bStartUp Then Exit Sub
        If bClosingProgram Then Exit Sub
        Dim sThisZoom As String
        Dim oleCmdTarget As Object
        Try

            sThisZoom = Replace(lblZoom.Text, "%", "")

            oleCmdTarget = Me.brwFlv.ActiveXInstance
            oleCmdTarget.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, CInt(sThisZoom), IntPtr.Zero)
            Application.DoEvents()


        Catch ex As Exception
            eval("Player Zoom Failed: " & Err.Description)
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Command ID for IWebBrowser2.ExecWB; 63 is OLECMDID_OPTICAL_ZOOM in the standard OLECMDID
    ''' enumeration.
    ''' </summary>
    Private Enum Exec As Integer
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum

    ''' <summary>
    ''' Standard OLECMDEXECOPT execution options for ExecWB. Only PROMPTUSER is passed by the zoom
    ''' calls in this form.
    ''' </summary>
    Private Enum execOpt As Integer
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
    End Enum

    ''' <summary>
    ''' Reloads the current page unless a recording is in progress.
    ''' </summary>
    Private Sub VIDEO_RESTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bIsRipping() Then Exit Sub
        brwFlv.Refresh()

    End Sub
    ''' <summary>
    ''' Asks for the save name, prefilled with saveAsName and placed at (50,50). The name goes
    ''' through FilteredName into saveAsName and the saveas1 item. The current rip is cancelled and
    ''' sLastRipCatch is cleared. btnRip turns yellow, the colour CheckForAndPlayVideo and Timer3
    ''' test, before frmMain.timNewVid is enabled.
    ''' </summary>
    Private Sub RECORDING_RESTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RECORDING_RESTART.Click
        On Error Resume Next

        Dim myName As String

        myName = InputBox("To Save your video after recording it a filename is required. Either accept the default name shown or enter one in the textbox and click OK.", "File Name to use for your recording", saveAsName, 50, 50)
        ' InputBox returns an empty string on Cancel as well as for blank input, so both play
        ' NO.wav and abort.
        If myName = "" Then
            My.Computer.Audio.Play(DataPath() & "/SupportFiles/NO.wav")
            Exit Sub
        Else
            My.Computer.Audio.Play(DataPath() & "/SupportFiles/YES.wav")
        End If
        fTip.Show()
        fTip.Msg.Text = "Attempting to RE-START RECORDING .."
        saveAsName = FilteredName(myName)
        saveas1.Text = saveAsName
        CancelRip()
        sLastRipCatch = ""
        frmMain.btnRip.ForeColor = Color.Yellow

        frmMain.timNewVid.Enabled = True
    End Sub
    ''' <summary>
    ''' Enabled from brwFlv_Navigated once the site's dashboard marker is seen. While the form is
    ''' visible, a URL containing neither the site's video-page prefix nor "vli.htm" cancels the
    ''' rip, sends the browser to the site's logout URL, restores the main window and closes this
    ''' form. A missing Url makes ToString throw, and the Catch swallows that.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.Visible Then
            Try
                If InStr(brwFlv.Url.ToString, "http://veehd.com/video/") = 0 And InStr(brwFlv.Url.ToString, "vli.htm") = 0 Then
                    CancelRip()
                    brwFlv.Navigate("http://veehd.com/dashboard?logout=1")
                    frmMain.WindowState = FormWindowState.Normal
                    CloseStreamer()
                    Me.Close()
                End If
            Catch ex As Exception
                Err.Clear()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Errors raised by BrowseForDefaultStorage are suppressed.
    ''' </summary>
    Private Sub btnBrowseForDefaultStorage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseForDefaultStorage.Click
        On Error Resume Next

        BrowseForDefaultStorage()

    End Sub

    ''' <summary>
    ''' Same cancel sequence as lblRecStatus_Click, and like it, the sequence runs only when
    ''' bIsRipping() returns False.
    ''' </summary>
    Private Sub CANCEL_RECORDING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CANCEL_RECORDING.Click
        On Error Resume Next
        If bIsRipping() Then Exit Sub
        CancelRip()
        eval("frmStreamer Record Status clicked - canceled rip")
        frmSave.Close()

    End Sub

    ''' <summary>
    ''' The current load is stopped and pending messages are processed before Refresh reloads the
    ''' page. Nothing happens while recording.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        On Error Resume Next
        If bIsRipping() Then Exit Sub
        brwFlv.Stop()
        Application.DoEvents()
        brwFlv.Refresh()

    End Sub

    ''' <summary>
    ''' Runs after each navigation. Reading the document's domain fails when no page loaded, and
    ''' Err.Number right after that read chooses the branch. On success it sets sDomain, shows tips
    ''' and arms the polling timers. For the site's login marker page it replaces the page with a
    ''' downloaded local one. On failure it shows the stopped page and offers Abort (close), Retry
    ''' (open the URL in the main browser) or Ignore (search the web for it in the main browser).
    ''' </summary>
    Private Sub brwFlv_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles brwFlv.Navigated

        On Error Resume Next

        sDomain = Replace(brwFlv.Document.Domain.ToString, "www.", "")
        If Err.Number = 0 Then
            If frmResponse.Visible Then frmResponse.Close()
            If bAppTips Then
                ' The page text and URL are upper-cased, so the test ignores case. When it
                ' matches, the tip text is replaced; fTip is shown either way with whatever text
                ' it holds.
                If InStr(1, UCase(brwFlv.DocumentText), "TYPE: DIVX") > 0 Or InStr(1, UCase(brwFlv.Url.ToString), "VQ_SV") > 0 Then fTip.Msg.Text = "DIVX TIPS:  AFTER YOU CLICK PLAY - ALLOW VIDEO TO START BEFORE CLICKING AGAIN - It can take a couple of minutes! -- TO SAVE THE VIDEO:-- Find the 'Preferences' -> 'Auto-save' on the video player.  This will save the video while it plays and pause a while when it saves it in your 'Videos\Divx Movies' folder.   OR, when the video finishes click the 'Save Video As' in the 'Preferences'."
                fTip.Show()
            End If


            ' Any other page only starts Timer2, so CheckForAndPlayVideo polls it. Timer1, which
            ' would close the form on such pages, is not enabled here.
            If InStr(brwFlv.Url.ToString, "veehd") = 0 And InStr(brwFlv.Url.ToString, "vli.htm") = 0 Then Timer2.Enabled = True : Exit Sub
            If InStr(brwFlv.DocumentText, "Public Timeline") > 0 Then
                ' My.Computer.Network.DownloadFile does not overwrite by default and throws if the
                ' file exists, so the old copy is deleted first.
                If My.Computer.FileSystem.FileExists(TmpPath & "\vli.htm") Then Kill(TmpPath & "\vli.htm")

                ' The title and URL are URL-encoded so that spaces, ampersands or question marks
                ' in them cannot break the query string.
                My.Computer.Network.DownloadFile("http://media-portal.example/braneDor/VEEHD_LOGIN.asp?sTitle=" & System.Net.WebUtility.UrlEncode(brwFlv.DocumentTitle.ToString) & "&sRef=" & System.Net.WebUtility.UrlEncode(brwFlv.Url.ToString), _
                TmpPath & "\vli.htm")


                brwFlv.Navigate(TmpPath & "\vli.htm")
                fTip.Show()
                fTip.Msg.Text = "PLEASE NOTE:  If VEEHD VIDEOS DO NOT START OR AN AD STARTS OR AN 'ERROR LOADING PLAYER' OCCURS the 1st time you click the veehd player's Play button click the RELOAD button on the Streamer toolbar above and then click the Play button on the VEEHD player again. VEEHD has been experiencing server overload lately and may not respond."

            Else
                ' Requiring Timer1 to be off makes this run once per session. Later pages carrying
                ' the same marker do not reset the name or re-arm the timers.
                If InStr(brwFlv.DocumentText, "Dashboard</a>(0)") > 0 And Timer1.Enabled = False Then
                    If frmMain.btnRip.ForeColor = Color.Lime And bAutoRecord Then
                        ' Only when auto-record is on and btnRip is lime. The name is the filtered
                        ' title with the site suffix removed.
                        saveAsName = Replace(FilteredName(brwFlv.DocumentTitle.ToString), " on Veehd", "")
                        eval("veeHD vid started " & saveAsName)
                    End If
                    Timer1.Enabled = True
                    Timer2.Enabled = True
                End If
            End If
        Else
            ' Error branch: the URL is saved before the stopped page replaces it, so it can still
            ' be retried or searched.
            Dim sThisUrl As String
            sThisUrl = brwFlv.Url.ToString
            brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
            ' Answer is untyped (Object); it is compared to MsgBoxResult values by late-bound
            ' equality.
            Dim Answer
            Answer = MsgBox("The URL:" & vbNewLine & vbNewLine & sThisUrl & vbNewLine & vbNewLine & "Could not be reached." & vbNewLine & vbNewLine & "Click RETRY - to try to reach it again" & vbNewLine & vbNewLine & "Click IGNORE - to search Google for the link" & vbNewLine & vbNewLine & "Click ABORT - to CLOSE the Streamer & Recorder Link or video.", MsgBoxStyle.AbortRetryIgnore, "No Domain")

            If Answer = MsgBoxResult.Abort Then
                CloseStreamer()
            ElseIf Answer = MsgBoxResult.Retry Then
                bUserSiteEntered = True
                frmMain.brwMain.Navigate(sThisUrl)
                Application.DoEvents()
            Else

                bUserSiteEntered = True
                frmMain.brwMain.Navigate("https://www.google.com/#q=" & sThisUrl)
                Application.DoEvents()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True to cancel the navigation, which brwFlv_Navigating applies to e.Cancel. Every
    ''' link is refused while recording. A link containing any listed substring adds one to
    ''' BLOCKEDCNT and is refused; for example a link whose path contains "ads." counts. The tests
    ''' are case-sensitive except the last blocklist line, which upper-cases both sides. Falling
    ''' through to Exit Function returns the Boolean default False, which lets the navigation go
    ''' ahead.
    ''' </summary>
    Function PreNavbrwFlv(ByVal sLink) As Boolean
        On Error Resume Next

        If bIsRipping() Then Return True
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "s.ad") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "clkoffers.com") > 0 Or InStr(sLink, "clk1007") > 0 Or InStr(sLink, "ad.zog") > 0 Or InStr(sLink, "playreplay") > 0 Or InStr(sLink, "propeller") > 0 Or InStr(sLink, "rhtag.com") > 0 Or InStr(sLink, "clkdeals.com") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "ads.traffic") > 0 Or InStr(sLink, "ads2.content") > 0 Or InStr(sLink, "clkdeals.com") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "creative.wwwpromoter.com") > 0 Or InStr(sLink, "adshost2") > 0 Or InStr(sLink, "zedo.com") > 0 Or InStr(sLink, "twitter.com") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "rhtag.com/adServe") > 0 Or InStr(sLink, "adshost2") > 0 Or InStr(sLink, "addthis.com") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "javascript") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "javascript") > 0 Or InStr(sLink, "ads.") > 0 Or InStr(sLink, "about:blank") > 0 Then BLOCKEDCNT += 1 : Return True
        If InStr(sLink, "smart_ad") > 0 Or InStr(sLink, "ads.integral") > 0 Or InStr(sLink, "ads.myadsrv04.com") > 0 Or InStr(sLink, "clkrev.com") > 0 Or InStr(sLink, "s.ad129m.com") > 0 Or InStr(sLink, "s.ad120m.com") > 0 Or InStr(sLink, "ads.cdnrl.com") > 0 Then BLOCKEDCNT += 1 : Return True
        ' "about:blank" is refused, so blank-page navigations are cancelled too.
        If InStr(UCase(sLink), UCase("syndication.exoclick.com")) > 0 Or InStr(UCase(sLink), UCase("cdn.adsrv")) > 0 Or InStr(UCase(sLink), UCase("about:blank")) > 0 Then BLOCKEDCNT += 1 : Return True


        If brwFlv.Url.ToString Is Nothing Then Exit Function

        If InStr(brwFlv.Url.ToString, "primewire.ag") > 0 Then
            ' On this page only links containing the current sDomain go through. Other links are
            ' cancelled without adding to BLOCKEDCNT.
            If InStr(sLink, sDomain) = 0 And
                InStr(sLink, "javascript") = 0 And
                InStr(sLink, "STOPPED.htm") = 0 Then Return True
        End If

        If InStr(brwFlv.Url.ToString, "proxfree.com/youtube-proxy.php") > 0 Then
            If InStr(sLink, sDomain) = 0 And
                InStr(sLink, "javascript") = 0 And
                InStr(sLink, "STOPPED.htm") = 0 Then Return True
            ' After an allowed navigation from the proxy page, the current document is scrolled
            ' 500 pixels down.
            brwFlv.Document.Window.ScrollTo(0, 500)
        End If

        If brwFlv.Url.ToString Is Nothing Then Exit Function

        ' Tests the current page URL, not the requested link, so any navigation away from a watch
        ' page hands that page to the main form. This form is then minimized, its rip cancelled
        ' and the form closed.
        If InStr(brwFlv.Url.ToString, "youtube.com/watch?v=") > 0 Then
            eval("Selected YOUTUBE fron streamer and recorder")
            Me.WindowState = FormWindowState.Minimized
            With frmMain
                .brwMain.Navigate(brwFlv.Url.ToString)
                ' Points the shared zoom target at the main form's brwYouTube.
                theBrowserTOZOOM = .brwYouTube
                .WindowState = FormWindowState.Normal
            End With
            CancelRip()
            Me.Close()
            Exit Function
        End If

        Return False
    End Function
    ''' <summary>
    ''' Called on every Timer2 tick with the current URL. A series of independent URL and page-text
    ''' tests follow, each of which may set saveAsName, and later matches overwrite earlier ones.
    ''' Most name updates require bAutoRecord and a yellow btnRip. Some branches rebuild a page into
    ''' a file under TmpPath and navigate to it. Those local file URLs do not contain the host
    ''' substrings tested here, so the rewrite branches stop matching once the local page is loaded.
    ''' </summary>
    Sub CheckForAndPlayVideo(ByVal theBrowserURL As String)
        On Error Resume Next

        Dim sEmbedUrl As String
        ' Host page containing a form: the text from "<form" up to, but not including, the first
        ' "</div>" after it is kept. Example: "<form" at 100 and "</div>" at 400 give 300
        ' characters. The form is restyled and pointed back at the current URL, wrapped in a
        ' minimal black page, written to VQ_x.htm and loaded.
        If InStr(1, UCase(brwFlv.Url.ToString), UCase("wootly.ch/?v=")) > 0 Then
            Dim sPage As String = brwFlv.DocumentText
            Dim FOUND2 As Integer = InStr(sPage, "<form")
            Dim FOUND3 As Integer
            If FOUND2 > 0 Then
                FOUND3 = InStr(FOUND2, sPage, "</div>")
                If FOUND3 > 0 Then
                    saveAsName = brwFlv.DocumentTitle.ToString
                    Dim sForm As String = Mid(sPage, FOUND2, FOUND3 - FOUND2)
                    sForm = Replace(sForm, "alt=""Play", "alt=""Watch " & System.Net.WebUtility.HtmlEncode(brwFlv.DocumentTitle.ToString) & """", 1, -1, CompareMethod.Binary)
                    sVidPicLink = "http://media-portal.example/images/play-button.jpg"
                    sForm = Replace(sForm, "src=""static/play.png""", "src=""" & sVidPicLink & """ width=""300"" height=""300""", 1, -1, CompareMethod.Binary)
                    sForm = Replace(sForm, "90px 60px", "5px 5px")
                    FOUND2 = InStr(1, sForm, "action=")
                    ' FOUND3 marks " name=", so the slice covers the action attribute up to the
                    ' space before name. That slice is replaced with an action holding the
                    ' HTML-encoded current URL.
                    FOUND3 = InStr(FOUND2, sForm, " name=")
                    sForm = Replace(sForm, Mid(sForm, FOUND2, FOUND3 - FOUND2), "action=""" & System.Net.WebUtility.HtmlEncode(brwFlv.Url.ToString) & """")
                    FOUND2 = InStr(1, sPage, "<body")
                    ' FOUND3 is one past the '>' that closes the opening body tag. The Mid below
                    ' therefore keeps the page head through that '>' plus one more character.
                    FOUND3 = InStr(FOUND2 + 1, sPage, ">") + 1
                    Dim sNewPage As String = Mid(sPage, 1, FOUND3)
                    sNewPage = sNewPage & "<script>document.body.style.backgroundColor=""black""</script><br/><br/><br/><br/> <h2 style=" & """text-align: center;color:white" & """>" & System.Net.WebUtility.HtmlEncode(brwFlv.DocumentTitle.ToString) & "</h2><br><br><center>" & sForm & "<br><h3 style=" & """text-align: center;color:white" & """>Ads were blocked. Click the Play Button to start the video.</h3></center></body></html>"
                    sNewPage = Replace(sNewPage, "overflow-y:scroll;", "")
                    ' Adds a context-menu block to the body only when the onLoad attribute text
                    ' matches exactly.
                    sNewPage = Replace(sNewPage, "onLoad=""bShow()""", "onLoad=""bShow()"" onContextMenu = ""return false""")

                    If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_x.htm") Then Kill(TmpPath & "\VQ_x.htm")

                    Dim sw As New StreamWriter(TmpPath & "\VQ_x.htm")

                    sw.WriteLine(sNewPage)
                    sw.Dispose()
                    ' Scrollbars are turned off for the rewritten page.
                    brwFlv.ScrollBarsEnabled = False
                    If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_x.htm") Then brwFlv.Navigate(TmpPath & "\VQ_x.htm")
                End If
            Else
                ' No form on the page: find the host name in the page text, step back 15
                ' characters, then search forward for "http" to reach the start of the URL that
                ' holds it. Example: a match at 215 searches from 200.
                FOUND2 = InStr(brwFlv.DocumentText, ".wootly.ch")
                If FOUND2 > 0 Then
                    FOUND2 = FOUND2 - 15
                    FOUND2 = InStr(FOUND2, brwFlv.DocumentText, "http")
                End If
                If FOUND2 > 0 Then
                    FOUND3 = InStr(FOUND2, brwFlv.DocumentText, "flv")
                    ' "flv" is tried first; "mp4" is searched only when no "flv" follows the start
                    ' at all. Adding 3 to the length keeps the extension in the slice.
                    If FOUND3 = 0 Then FOUND3 = InStr(FOUND2, brwFlv.DocumentText, "mp4")
                    If FOUND3 > 0 Then
                        Dim sVideoPath As String = Mid(brwFlv.DocumentText, FOUND2, FOUND3 - FOUND2 + 3)
                        ' The scheme is stripped before the path is passed as the Movie query
                        ' value to the remote player page.
                        sVideoPath = Replace(sVideoPath, "http://", "")
                        brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
                        ' Pause separates loading the stopped page from loading the player, and
                        ' the player from the prompt. Choosing Cancel reloads the local VQ_x.htm
                        ' page.
                        Pause(1000)
                        brwFlv.Navigate("http://media-portal.example/braneDor/Player/Player.asp?Movie=" & sVideoPath)
                        Pause(3000)
                        If MsgBox("Click OK once the video starts up." & vbNewLine & vbNewLine & "If the video does NOT start in a few moments click CANCEL TO RE-START IT.", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                            brwFlv.Navigate(TmpPath & "\VQ_x.htm")
                        End If
                        eval("Pirate vid started " & saveAsName)
                    End If
                End If
            End If
        End If

        ' For player or shared-file URLs the name is cleared. The file-page test near the end of
        ' this method may set it again from the title.
        If InStr(1, UCase(theBrowserURL), UCase("google.com/get_player?")) > 0 Or InStr(1, UCase(theBrowserURL), UCase("docs.google.com/file/")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = ""
                End If
            End If
        End If

        ' The site prefix and suffixes are removed from the title, then the result is trimmed.
        If InStr(1, UCase(theBrowserURL), UCase("shush")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = Replace(brwFlv.DocumentTitle.ToString, "Shush.se - Watch ", "")
                    saveAsName = Replace(saveAsName, " Episode: | Free Online Streaming |", "")
                    saveAsName = Replace(saveAsName, " Free Online Streaming", "")
                    saveAsName = Trim(saveAsName)
                End If

            End If
        End If

        If InStr(1, UCase(theBrowserURL), UCase("rainiertamayo.com")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = Replace(brwFlv.DocumentTitle.ToString, " Rainierland", "")

                End If

            End If
        End If

        If InStr(1, UCase(theBrowserURL), UCase("vimeo.com")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = brwFlv.DocumentTitle
                End If

            End If
        End If

        ' The title is upper-cased before the prefix and suffix are removed, so matching ignores
        ' title case and the stored name is entirely upper case.
        If InStr(1, UCase(theBrowserURL), UCase("viooz.ac")) > 0 Or InStr(1, UCase(theBrowserURL), UCase("viooz.ac")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = brwFlv.DocumentTitle
                    saveAsName = Replace(UCase(saveAsName), "WATCH ", "")
                    saveAsName = Replace(UCase(saveAsName), " ONLINE FOR FREE - VIOOZ", "")
                End If

            End If
        End If

        If InStr(1, UCase(theBrowserURL), UCase("ftubef.com")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = brwFlv.DocumentTitle
                    saveAsName = Replace(UCase(saveAsName), "NOW PLAYING ", "")
                    saveAsName = Replace(UCase(saveAsName), " FREE TUBE FANS", "")

                End If

            End If
        End If

        If InStr(1, UCase(theBrowserURL), UCase("alluc.to")) > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = brwFlv.DocumentTitle
                    saveAsName = Replace(UCase(saveAsName), UCase("Watch "), "")
                    saveAsName = Replace(UCase(saveAsName), UCase(" Online Free - Alluc Streaming Links"), "")
                End If

            End If
        End If

        ' A non-mobile file page is swapped for its embed page by replacing "/file/" with
        ' "/embed/". Navigate returns before the new page loads, so the title read right after it
        ' is still that of the current document.
        If InStr(1, UCase(theBrowserURL), UCase("sockshare.com")) > 0 Then
            If InStr(1, UCase(theBrowserURL), UCase("/file/")) > 0 And InStr(1, UCase(theBrowserURL), UCase("/mobile/")) = 0 Then
                sEmbedUrl = Replace(theBrowserURL, "/file/", "/embed/")

                brwFlv.Navigate(sEmbedUrl)
                saveAsName = brwFlv.DocumentTitle
                eval("Sockshare embedded vid started")
            End If
        End If

        ' The site's embed page is downloaded at the browser's current width and height, using the
        ' last 12 characters of the URL as uid. Example: for a 50-character URL, Mid starts at 39.
        ' Four known blocks are cut out, the file is rewritten and then loaded locally.
        If InStr(1, UCase(theBrowserURL), UCase("stagevu.com/video/")) > 0 Then

            saveAsName = Replace(brwFlv.DocumentTitle, " - Stagevu: Your View", "")


            eval("START Download StageVQ Embed File")

            ' The old copy is deleted first because DownloadFile will not overwrite it.
            If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_SV.htm") Then Kill(TmpPath & "\VQ_SV.htm")
            My.Computer.Network.DownloadFile("http://stagevu.com/embed?width=" & brwFlv.Width.ToString & "px&height=" & brwFlv.Height.ToString & "px&background=000&uid=" & Mid(theBrowserURL, Len(theBrowserURL) - 11), _
            TmpPath & "\VQ_SV.htm")

            eval("Download StageVQ Embed File SUCCESS")

            Dim FOUND As Integer
            Dim FOUND2 As Integer

            If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_SV.htm") Then

                Dim data As String
                data = sResult(TmpPath & "\VQ_SV.htm")

                ' Cuts from this script test through the first "}" after the ";" that follows it.
                FOUND = InStr(1, data, "if (top.location.href")
                If FOUND > 0 Then
                    Dim beg As String = Mid(data, 1, FOUND - 1)
                    FOUND2 = InStr(FOUND, data, ";")
                    If FOUND2 > 0 Then
                        FOUND2 = InStr(FOUND2, data, "}")
                        If FOUND2 > 0 Then
                            Dim ending As String = Mid(data, FOUND2 + 1)
                            data = beg & ending
                        End If

                    End If
                End If


                ' Cuts the ad div through the second "</div>" after it; the +6 skips that closing
                ' tag. Example: a tag at 900 keeps the text from 906 on.
                FOUND = InStr(1, data, "<div class=""ad""")
                If FOUND > 0 Then
                    Dim beg As String = Mid(data, 1, FOUND - 1)
                    FOUND2 = InStr(FOUND, data, "</div>")
                    If FOUND2 > 0 Then
                        FOUND2 = InStr(FOUND2 + 1, data, "</div>")
                        If FOUND2 > 0 Then
                            Dim ending As String = Mid(data, FOUND2 + 6)
                            data = beg & ending
                        End If

                    End If
                End If

                ' Cuts from the gaJsHost script through the next "{}"; the +2 skips those two
                ' braces.
                FOUND = InStr(1, data, "var gaJsHost")
                If FOUND > 0 Then
                    Dim beg As String = Mid(data, 1, FOUND - 1)
                    FOUND2 = InStr(FOUND, data, "{}")
                    If FOUND2 > 0 Then
                        Dim ending As String = Mid(data, FOUND2 + 2)
                        data = beg & ending
                    End If

                End If

                ' Drops everything from this marker on and closes the document with
                ' "</body></html>", but only when a "</body>" follows the marker.
                FOUND = InStr(1, data, "<!-- Start Quantcast tag -->")
                If FOUND > 0 Then
                    Dim beg As String = Mid(data, 1, FOUND - 1)
                    FOUND2 = InStr(FOUND, data, "</body>")
                    If FOUND2 > 0 Then
                        data = beg & "</body></html>"
                    End If

                End If

                Dim sw As New StreamWriter(TmpPath & "\VQ_SV.htm")

                sw.WriteLine(data)
                sw.Dispose()
                ' Timer1 would close the form on a URL without the site prefix or "vli.htm", which
                ' includes this local file, so it is turned off before navigating.
                Timer1.Enabled = False
                If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_SV.htm") Then
                    brwFlv.ScrollBarsEnabled = False
                    brwFlv.Navigate(TmpPath & "\VQ_SV.htm")
                End If
                eval("StageVU vid started " & saveAsName)
            End If

        End If

        ' This URL test is case-sensitive, unlike most tests above. A DIVX page closes frmNewVid.
        If InStr(1, theBrowserURL, "veehd.com/") > 0 Then
            If InStr(UCase(brwFlv.DocumentText), "TYPE: DIVX") > 0 Then
                If frmNewVid.Visible Then
                    frmNewVid.Close()
                    eval("Veehd Video started is a DIVX Video")
                End If
            End If
        End If

        ' When a URL matches both this test and the viooz.ac test above, this block runs last. It
        ' overwrites the upper-cased name with a mixed-case name built from the title.
        If InStr(theBrowserURL, "viooz.ac/movies") > 0 And InStr(theBrowserURL, ".html") > 0 Then
            If bAutoRecord Then
                If frmMain.btnRip.ForeColor = Color.Yellow Then
                    saveAsName = Replace(brwFlv.DocumentTitle, "Watch ", "")
                    saveAsName = Replace(saveAsName, " Online for Free - Viooz", "")
                End If
            End If
        End If

        ' Reads brwFlv.Url instead of the parameter and does not check bAutoRecord; only a yellow
        ' btnRip is required.
        If InStr(UCase(brwFlv.Url.ToString), UCase("docs.google.com/file")) > 0 Then
            If frmMain.btnRip.ForeColor = Color.Yellow Then
                saveAsName = Replace(brwFlv.DocumentTitle, "Copy of ", "")
                saveAsName = Replace(saveAsName, " - Google Drive", "")
            End If
        End If

        ' RTmp4DownloadLink is reset to "NOT FOUND" first so a link from an earlier page is not
        ' kept. Example: for text 'URL.mp4" type="video/mp4">' the slice stops before 'mp4">',
        ' giving 'URL.mp4" type="video/'. Removing the type text and quotes leaves 'URL.mp4'.
        If InStr(UCase(brwFlv.DocumentText), UCase("like-dislike-box")) > 0 Then
            Dim data As String = brwFlv.DocumentText
            Dim FOUND As Integer, found2 As Integer
            Dim sMp4Link, sRTPage As String
            RTmp4DownloadLink = "NOT FOUND"
            FOUND = InStr(1, data, "src=""http://vid.lsw.redtubefiles.com/")

            If FOUND > 0 Then

                FOUND = InStr(FOUND, data, "http")
                found2 = InStr(FOUND, data, "mp4"">")

                If found2 > 0 Then
                    sMp4Link = Mid(data, FOUND, found2 - FOUND)
                    sMp4Link = Replace(sMp4Link, " type=""video/", "")
                    sMp4Link = Replace(sMp4Link, """", "")
                    RTmp4DownloadLink = sMp4Link
                End If

            End If

            ' Mid keeps the title through the space before " |". Example: "Clip |" gives "Clip "
            ' with a trailing space, which SelectDownload trims.
            FOUND = InStr(brwFlv.DocumentTitle.ToString, " |")
            If FOUND > 0 Then

                saveAsName = Mid(brwFlv.DocumentTitle.ToString, 1, FOUND)


                ' The RT.txt template under SupportFiles has VIEWKEY replaced by the URL with the
                ' site's base prefix removed. The result is written to RT.htm, whose name
                ' SelectDownload later looks for in the URL.
                sRTPage = sResult(DataPath() & "\SupportFiles\RT.txt")
                sRTPage = Replace(sRTPage, "VIEWKEY", Replace(brwFlv.Url.ToString, "http://www.redtube.com/", ""))

                If My.Computer.FileSystem.FileExists(TmpPath & "\RT.htm") Then Kill(TmpPath & "\RT.htm")
                Dim sw As New StreamWriter(TmpPath & "\RT.htm")

                sw.WriteLine(sRTPage)
                sw.Dispose()
                brwFlv.Navigate(TmpPath & "\RT.htm")
                eval("RedTube " & saveAsName & " STREAMED")
            End If
        End If

    End Sub
    ''' <summary>
    ''' InitializeComponent must run first so that MoviePlayerToolbar exists before its MouseDown
    ''' handler is attached. The two MouseDown handlers have no Handles clause and are wired here.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.MouseDown, AddressOf frmStreamer_MouseDown
        AddHandler MoviePlayerToolbar.MouseDown, AddressOf MoviePlayerToolbar_MouseDown

    End Sub
    ''' <summary>
    ''' Polls the loaded page; errors such as a missing Url are skipped.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        CheckForAndPlayVideo(brwFlv.Url.ToString)

    End Sub

    ''' <summary>
    ''' Cancels the navigation when PreNavbrwFlv returns True. On one source site, file-host and
    ''' short links are not cancelled; a second navigation is issued to the address fGoogleLinks
    ''' returns for them.
    ''' </summary>
    Private Sub brwFlv_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles brwFlv.Navigating
        On Error Resume Next

        If frmResponse.Visible Then frmResponse.Close()
        If PreNavbrwFlv(e.Url.ToString) Then
            e.Cancel = True
        Else

            If sDomain = "rainiertamayo.com" And (InStr(e.Url.ToString, "docs.google.com") > 0 Or InStr(e.Url.ToString, "goo.gl") > 0) Then
                brwFlv.Navigate(fGoogleLinks(e.Url.ToString))
                ' For file-host links, sDomain is switched to match the new destination.
                If InStr(e.Url.ToString, "docs.google.com") > 0 Then sDomain = "google.com"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Blocked while recording; the rip is cancelled before moving back in history.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        On Error Resume Next
        If bIsRipping() Then Exit Sub
        CancelRip()
        brwFlv.GoBack()

    End Sub
    ''' <summary>
    ''' Same as btnBack_Click, moving forward instead.
    ''' </summary>
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        On Error Resume Next
        If bIsRipping() Then Exit Sub
        CancelRip()
        brwFlv.GoForward()

    End Sub
    ''' <summary>
    ''' Opens the plugin help page with the system's default handler.
    ''' </summary>
    Private Sub btnGetFlash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFlash.Click
        System.Diagnostics.Process.Start("http://helpx.adobe.com/flash-player/kb/find-version-flash-player.html")
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Returns True when at least one running process is named "download".
    ''' </summary>
    Private Function bDownloadRunning() As Boolean
        Dim p() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("download")
        If p.Length = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub DOWNLOAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DOWNLOAD.Click
        SelectDownload()
    End Sub
    ''' <summary>
    ''' Acts on two page kinds. A shared-file page launches sGoogleDriveDL externally. The local
    ''' RT.htm page opens frmDownloader unless it is already visible, and the eval message names
    ''' DefaultStorage plus the trimmed saveAsName with ".MP4". Other pages do nothing, and errors
    ''' such as a missing Url are cleared.
    ''' </summary>
    Private Sub SelectDownload()

        Try
            If InStr(UCase(brwFlv.Url.ToString), UCase("docs.google.com")) > 0 Then
                System.Diagnostics.Process.Start(sGoogleDriveDL)
                Application.DoEvents()
                eval("GOOGLE DRIVE SHARED VIDEO DOWNLOAD STARTED IN EXTERNAL BROWSER")
                Exit Sub
            End If


            If InStr(UCase(brwFlv.Url.ToString), UCase("RT.htm")) > 0 Then

                If frmDownloader.Visible Then
                    MsgBox("Please wait for the current download to complete or cancel it by closing the download status window.")
                Else
                    eval("REDTUBE DOWNLOAD STARTED: " & DefaultStorage & "\" & Trim(saveAsName) & ".MP4")
                    frmDownloader.Show()

                End If
            End If

        Catch
            Err.Clear()
        End Try


    End Sub

    ''' <summary>
    ''' Copies a non-empty page title into frmCatch's save box, only while that form is open.
    ''' </summary>
    Private Sub brwFlv_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles brwFlv.DocumentCompleted
        On Error Resume Next

        If frmResponse.Visible Then frmResponse.Close()
        If brwFlv.DocumentTitle.ToString <> "" Then If frmCatch.Visible Then frmCatch.cmbSave.Text = brwFlv.DocumentTitle.ToString
    End Sub
    Private Sub ZOOMSLIDE_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZOOMSLIDE.Scroll
        setZOOM()
    End Sub
    ''' <summary>
    ''' Temporarily points theBrowserTOZOOM at brwFlv and restores the previous target on both the
    ''' success and failure paths. Example: slider 150 sets the label to "150%" and zooms to 150. On
    ''' failure the label reads "ERROR".
    ''' </summary>
    Sub setZOOM()
        Dim savedBrowserTOZOOM As MyWebBrowser
        savedBrowserTOZOOM = theBrowserTOZOOM
        Try
            Dim ThisZoom As String = ZOOMSLIDE.Value
            theBrowserTOZOOM = brwFlv
            lblZoom.Text = ThisZoom & "%"
            Dim oleCmdTarget = Me.brwFlv.ActiveXInstance
            oleCmdTarget.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, CInt(ThisZoom), IntPtr.Zero)
            Application.DoEvents()
            theBrowserTOZOOM = savedBrowserTOZOOM
        Catch ex As Exception
            theBrowserTOZOOM = savedBrowserTOZOOM
            lblZoom.Text = "ERROR"
            Err.Clear()
        End Try
    End Sub
    Private Sub CLEARCACHE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLEARCACHE.Click
        CLEARTHECACHE()
    End Sub
    ''' <summary>
    ''' Auto-hides the top panel; the Static position keeps its value between ticks. While btnRip is
    ''' yellow the panel stays visible. Otherwise the panel is hidden when the cursor has not moved
    ''' since the last tick, and shown and brought to front when it has.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Static lastMousePos As Point
        Try
            If frmMain.btnRip.ForeColor = Color.Yellow Then
                pnlTop.Visible = True
                lastMousePos = MousePosition
                Exit Sub
            End If

            If lastMousePos = MousePosition Then
                pnlTop.Visible = False

            Else
                pnlTop.Visible = True
                pnlTop.BringToFront()
                lastMousePos = MousePosition
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Scrolls the page by appending a new script element to the body on each scroll event.
    ''' Example: value 300 injects "window.scrollTo(0, 300);".
    ''' </summary>
    Private Sub brw_ScrollBar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles brw_ScrollBar.Scroll
        On Error Resume Next

        With brwFlv.Document.GetElementsByTagName("body")(0)
            Dim scriptElement As HtmlElement = brwFlv.Document.CreateElement("script")
            Dim sc As mshtml.IHTMLScriptElement = CType(scriptElement.DomElement, mshtml.IHTMLScriptElement)
            sc.text = "window.scrollTo(0, " & brw_ScrollBar.Value.ToString & ");"
            .AppendChild(scriptElement)
        End With
    End Sub

    ''' <summary>
    ''' Hovering expands the panel to 950 and shows its controls.
    ''' </summary>
    Private Sub STREAMER_CONTROL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles STREAMER_CONTROL.MouseEnter
        pnlTop.Width = 950
        btnSHOW_MAIN.Visible = True
        MoviePlayerToolbar.Visible = True

    End Sub

    ''' <summary>
    ''' Any width above 38 counts as expanded: a click collapses the panel to 38 and hides its
    ''' controls, otherwise it expands back to 950.
    ''' </summary>
    Private Sub STREAMER_CONTROL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STREAMER_CONTROL.Click
        If pnlTop.Width > 38 Then
            btnSHOW_MAIN.Visible = False
            MoviePlayerToolbar.Visible = False
            pnlTop.Width = 38
        Else
            pnlTop.Width = 950
            btnSHOW_MAIN.Visible = True
            MoviePlayerToolbar.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Does nothing while the bottom panel is visible; otherwise it activates the form and shows a
    ''' fully opaque tip.
    ''' </summary>
    Private Sub SHOW_HIDE_ZOOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If pnlStreamerBottom.Visible Then Exit Sub

        Activate()
        fTip.Show()
        fTip.Msg.Text = "TIP: As You move from Streamer to Main or Youtube to Main or vice versa don't forget to STOP the video when necessary(Click RED X). -OR- MUTE -OR- PAUSE Videos playing / recording 'as needed' to keep your machine running smoothly."
        fTip.Opacity = 1
    End Sub

    Private Sub SHOW_SCROLLBAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHOW_SCROLLBAR.Click
        If brw_ScrollBar.Visible Then
            brw_ScrollBar.Visible = False
        Else
            brw_ScrollBar.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Minimizes this form and brings the main form forward.
    ''' </summary>
    Private Sub btnSHOW_MAIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSHOW_MAIN.Click
        Me.WindowState = FormWindowState.Minimized
        frmMain.WindowState = FormWindowState.Normal
        frmMain.Activate()
    End Sub
    ''' <summary>
    ''' Uses the first capture row in frmMain, whose sub-item 6 holds the cache file path. With an
    ''' empty list, Items(0) raises an error that Resume Next skips, so lvw stays Nothing and the
    ''' check below reports it.
    ''' </summary>
    Private Sub COPY_CACHE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COPY_CACHE.Click
        On Error Resume Next

        Dim lvw As ListViewItem
        lvw = frmMain.lvwCapture.Items(0)

        If lvw Is Nothing Then
            MsgBox("LAST CACHE FILE NO LONGER EXISTS")
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(lvw.SubItems(6).Text) Then

            If MsgBox("THE LAST OR CURRENT CACHE FILE IS AVAILABLE." & vbNewLine & vbNewLine & "The cache file contains the video for the current amount of video that has been streamed so far.  This file can be saved manually here, but most probably will NOT contain the entire video but the amount that has been cached so far from the starting point selected by you.  The cache file is removed when the recording completes automatically since it is no longer needed to play the streaming movie on your PC. You can use this feature to create parts of videos.  Make sure you change the 'save to name' for different parts, because when you copy the cache or it is saved at automatically at the end of the recording the program will write over the file name if it already exists in your Catch A Movie Downloads folder and remove the cache file." & vbNewLine & vbNewLine & "Click YES to copy the file or NO to cancel.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                With frmSave
                    fTip.Opacity = 1
                    fTip.Show()
                    fTip.Msg.Text = "Copying Movie Cache File .. Please Wait !"
                    ' Lets the tip paint before SaveVideo starts copying.
                    Application.DoEvents()
                    .SaveVideo()
                End With
            End If
        Else
            MsgBox("LAST CACHE FILE NO LONGER EXISTS")
        End If

    End Sub
    ''' <summary>
    ''' Adds the current page title and URL through AddSiteLink; errors are suppressed.
    ''' </summary>
    Private Sub btnAddSiteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSiteLink.Click
        On Error Resume Next

        AddSiteLink(brwFlv.DocumentTitle, brwFlv.Url.ToString)
    End Sub

    ''' <summary>
    ''' An open links window is closed and reopened so that its browser loads the list file again.
    ''' </summary>
    Private Sub btnShowSiteLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowSiteLinks.Click
        On Error Resume Next

        eval("My Links List viewed")

        If My.Computer.FileSystem.FileExists(DataPath() & "\SITEQueue.htm") Then
            If frmMyLinks.Visible Then frmMyLinks.Close()
            Application.DoEvents()
            frmMyLinks.Show()
            frmMyLinks.brwMyLinks.Navigate(DataPath() & "\SITEQueue.htm")
        Else
            MsgBox("You have not added any links to the My Links watch list to show.")
        End If
    End Sub

    ''' <summary>
    ''' Removes both list files after confirmation; a missing .txt file raises an error that is
    ''' skipped.
    ''' </summary>
    Private Sub btnClearSiteLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSiteLinks.Click
        On Error Resume Next

        If My.Computer.FileSystem.FileExists(DataPath() & "\SITEQueue.htm") Then
            If MsgBox("Remove the My Links List? You can create a new one after removal when you add new links.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Kill(DataPath() & "\SITEQueue.htm")
                Kill(DataPath() & "\SITEQueue.txt")
            End If
        Else
            MsgBox("You have not created a My Links List containing links.")
        End If
    End Sub
    Private Sub CATCH_A_MOVIE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CATCH_A_MOVIE.Click
        ShowCatchAMovie()
    End Sub

    ''' <summary>
    ''' Halts playback by loading the local stopped page.
    ''' </summary>
    Private Sub stopNetPortal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopNetPortal.Click

        On Error Resume Next

        brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")

    End Sub
    Private Sub STOP_CONTENT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP_CONTENT.Click
        Me.brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
    End Sub

    ''' <summary>
    ''' Only http or https addresses are handed off. The URL is quoted so the shell treats it as one
    ''' argument. Afterwards minMove stops the local player.
    ''' </summary>
    Private Sub MOVE_TO_DEFAULT_BROWSER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOVE_TO_DEFAULT_BROWSER.Click

        On Error Resume Next
        If bIsRipping() Then Exit Sub
        If InStr(brwFlv.Url.ToString, "http://") > 0 Or InStr(brwFlv.Url.ToString, "https://") > 0 Then
            System.Diagnostics.Process.Start("""" & brwFlv.Url.ToString & """")

            minMove()
        Else
            MsgBox("This link cannot be moved to your local browser")
        End If
    End Sub
    ''' <summary>
    ''' Launches IEXPLORE.EXE with the quoted URL after the warning, then calls minMove.
    ''' </summary>
    Private Sub MOVE_TO_IE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOVE_TO_IE.Click

        On Error Resume Next
        If bIsRipping() Then Exit Sub
        If InStr(brwFlv.Url.ToString, "http://") > 0 Or InStr(brwFlv.Url.ToString, "https://") > 0 Then
            MsgBox("IMPORTANT: Please CLOSE ALL Internet Explorer Browsers NOW - This program will open the video in a NEW Internet Explorer browser to allow you to Stream & RECORD it.  Recording will be compromised with multiple Internet Explorer Browser open while recording.", MsgBoxStyle.Critical)
            System.Diagnostics.Process.Start("IEXPLORE.EXE", """" & brwFlv.Url.ToString & """")
            minMove()
        Else
            MsgBox("This link cannot be moved to your local browser")
        End If
    End Sub
    ''' <summary>
    ''' Stops playback here, minimizes the form and shows a fully opaque tip.
    ''' </summary>
    Private Sub minMove()
        On Error Resume Next

        brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
        Me.WindowState = FormWindowState.Minimized
        Application.DoEvents()
        fTip.Show()
        fTip.Opacity = 1
        fTip.Msg.Text = "TIP: If a video player will NOT play in the streamer's browser you can click  OPTIONS -> 'Move Link to External Browser' to play it. To Record it you must select 'Internet Explorer'.  The Recording options in the Streamer can be used to attempt to record videos playing in Internet Explorer.  Select your 'Default Browser' otherwise..  NOTE: AD IGNORE WILL NOT BLOCK POP-UPS OR ADS CLICKED!"

    End Sub

    Private Sub GOOGLE_DRIVE_HELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GOOGLE_DRIVE_HELP.Click
        MsgBox("Shared Google Drive Movie HELP" & vbNewLine & vbNewLine & _
               "Please Read Carefully! This can be confusing! If you need FURTHER help please do not be shy about asking for help at sales@media-portal.example." & vbNewLine & vbNewLine & _
               "This program will allow you to play, record OR Download Google Drive  Movies shared publicly by others.  It is recommended that you download and install the FREE Google Drive application from Google.com." & vbNewLine & vbNewLine & _
               "If you attempt to stream a movie that states 'No preview available' you  MAY be able to click OPTIONS->DOWNLOAD to download it to your hard drive OR you can attempt to use one of the following two methods which require you to have Google Drive installed on your PC." & vbNewLine & vbNewLine & _
               "Click OPTIONS->OPEN LINK IN EXTERNAL BROWSER so that you can access Google Drive.  Login to Google Drive (if installed) through your Google Plus account  and try one of the following:" & vbNewLine & vbNewLine & _
               "1) Copy the file to your Google Drive by using File->Move to folder... and then right click on the file. Then, click 'Make a copy'. This should work for most files." & vbNewLine & vbNewLine & _
               "-OR-" & vbNewLine & vbNewLine & _
               "2) Move the file to your Google Drive by using File->Move to folder.... You must download and install the official Google Drive application and sync your Google Drive to your computer for this option to work. It will download the video file automatically, and you can do what you please with it. For simplicity, consider syncing only a single folder under 'Advanced settings' in Google Drive.")
    End Sub
    ''' <summary>
    ''' Same action as the DOWNLOAD menu item.
    ''' </summary>
    Private Sub dlButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dlButton.Click
        SelectDownload()
    End Sub


    ''' <summary>
    ''' Halts the main form's brwYouTube by loading the stopped page there.
    ''' </summary>
    Private Sub STOPYOUTUBE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOPYOUTUBE.Click
        frmMain.brwYouTube.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")

        MsgBox("The Youtube video playing or page shown was stopped in the YouTube Downloader.  If you stoped it by accident or want to return to the link that was stopped click 'Show Main' and toggle to the YouTube downloader and then click the BACK arrow for the YouTube browser to return to the video or link that you just stopped.")
    End Sub

    ''' <summary>
    ''' Toggles the bottom panel; SHOW_HIDE_ZOOM_Click checks this panel's visibility and returns
    ''' while it is shown.
    ''' </summary>
    Private Sub show_hide_ZOOM_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles show_hide_ZOOM.Click
        If pnlStreamerBottom.Visible Then
            pnlStreamerBottom.Visible = False
        Else
            pnlStreamerBottom.Visible = True

        End If
    End Sub
End Class
