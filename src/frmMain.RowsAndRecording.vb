' Drives the main form's embedded browsers: navigation buttons, a timer that sends a pending link
' to the right browser and watches a stream capture, hover-scrolling of several browser panels,
' and a title lookup. Each timRefresh tick calls doMegavideo, which navigates to MEGALINK and
' clears it, and then, while recording, calls updateRip. updateRip compares the capture file's
' size with the last size it saw and counts cntrEndStream down until frmSave.SaveVideo runs.
' timAlign repositions controls and keeps the download and recording indicators in step with
' frmStreamer. Mouse-enter handlers set bScroll and loop in doScroll until the matching
' mouse-leave clears it.
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private d As String

    Private Sub btnYTForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYTForward.Click
        ' Any error from the forward navigation is ignored.
        On Error Resume Next
        brwYouTube.GoForward()
    End Sub

    Private Sub btnYTBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYTBack.Click
        On Error Resume Next
        ' Going back makes the title menu, forward button and YTstop visible again before the
        ' navigation.
        TS_ProgramTitleMenu.Visible = True
        btnYTForward.Visible = True
        YTstop.Visible = True
        brwYouTube.GoBack()

    End Sub

    Private Sub btnYTRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYTRefresh.Click
        On Error Resume Next
        brwYouTube.Refresh()
    End Sub


    Private Sub YTstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YTstop.Click
        On Error Resume Next
        ' Rather than stopping playback, this navigates to a Reddit listing and shows the tip
        ' window with usage hints.
        brwYouTube.Navigate("http://www.reddit.com/r/fullmoviesonyoutube/new/")

        fTip.Show()
        fTip.Opacity = 1
        fTip.Msg.Text = ("YouTube TIPS: " & _
                          "Use Reddit to get to Movie and TV Show links or Search Youtube.  To help block YouTube ADS or play videos blocked in your country use PROXFREE.  " & _
                          "You can Download while on Youtube OR Record when using PROXFREE in the streamer.  Follow instructions closely for PROXFREE when used.")
    End Sub




    Private Sub timRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timRefresh.Tick

        Try
            Application.DoEvents()
            doMegavideo()
            Application.DoEvents()
            ' Updates the capture only while exactly one capture row exists and btnRip is crimson,
            ' the colour that timAlign treats as recording in progress. Both conditions are
            ' evaluated because And does not short-circuit.
            If lvwCapture.Items.Count = 1 And btnRip.ForeColor = Color.Crimson Then updateRip()

        Catch
            Err.Clear()
        End Try
        ' Re-enabled whether or not the tick failed, so polling continues after an error.
        timRefresh.Enabled = True

    End Sub

    Private Sub doMegavideo()
        ' An empty MEGALINK means no link is waiting, so the tick does nothing here.
        If MEGALINK <> "" Then

            Try
                Select Case theBrowser.Name
                    ' Links chosen from brwFlv or brwYouTube are opened in brwMain, not in the
                    ' browser that chose them.
                    Case "brwMain", "brwFlv", "brwYouTube"
                        brwMain.Navigate(MEGALINK)
                    Case "brwOnlineSearch"
                        brwOnlineSearch.Navigate(MEGALINK)
                    Case "brwPutlockerBZ"
                        brwPutlockerBZ.Navigate(MEGALINK)
                    Case Else
                        brwMain.Navigate(MEGALINK)
                        ' Only the fallback case also calls ShowSelectedVideo after navigating.
                        ShowSelectedVideo()

                End Select

                ' Cleared only after Navigate succeeds; if it throws, control jumps to Catch,
                ' MEGALINK stays set and the next tick tries again.
                MEGALINK = ""

            Catch
                eval("domegavideo error: " & Err.Description)
                VB.Err.Clear()
            End Try

        End If

        timRefresh.Enabled = True

    End Sub

    Private Sub killTemps()

        On Error Resume Next
        If My.Computer.FileSystem.DirectoryExists(TmpPath) Then
            ' aDirFiles is a form-level field, so this overwrites whatever list it held.
            aDirFiles = My.Computer.FileSystem.GetDirectoryInfo(TmpPath).GetFiles.ToArray()

            If aDirFiles.Length > 0 Then
                Dim i As Integer, fName As String
                For i = LBound(aDirFiles) To UBound(aDirFiles)
                    fName = aDirFiles(i).Name
                         ' Every file in TmpPath is deleted except these two htm files. Because of
                         ' On Error Resume Next, a file that cannot be deleted is skipped and the
                         ' loop goes on.
                         If fName = "VQ_TVScriptInfo.htm" Or fName = "VQ_MovieScriptInfo.htm" Then
                             ' Keep these files
                         Else
                             Kill(TmpPath & "\" & fName)
                         End If


                Next
            End If
        End If
    End Sub

    Private Sub updateRip()
        Try
            If frmStreamer.Visible Then frmStreamer.lblRecStatus.ToolTipText = "CLICK TO CANCEL RECORDING"

            ' Columns used on the single capture row: 6 holds the file path, 4 the current size, 1
            ' the largest size seen so far, 7 the countdown, and 2 and 3 the status texts.
            With lvwCapture.Items(0)

                If My.Computer.FileSystem.FileExists(.SubItems(6).Text) Then
                    .SubItems(4).Text = Format(FileLen(.SubItems(6).Text), "###,###,##0") ' File size in bytes
                    ' Example: column 1 holds 1,000,000 and the file has grown to 1,200,000. The
                    ' new size is copied into column 1 and the countdown resets to 30. If the size
                    ' is unchanged, a later tick takes one of the other branches.
                    If CLng(.SubItems(1).Text) < CLng(.SubItems(4).Text) Then
                        .SubItems(1).Text = .SubItems(4).Text
                        Try
                            .SubItems(4).Text = Format(FileLen(.SubItems(6).Text), "###,###,##0")
                        Catch
                            Err.Clear()
                            .SubItems(4).Text = 0
                        End Try

                        ' Data is arriving again, so any finalizing dialog already shown is
                        ' closed.
                        If frmSave.Visible Then frmSave.Close()
                        ' Each resumption of growth restarts the wait at 30 ticks.
                        cntrEndStream = 30
                        .SubItems(7).Text = cntrEndStream.ToString
                        .SubItems(2).Text = "Capturing Media"
                        .SubItems(3).Text = "Capturing media data from WEBPAGE STREAM"
                        btnRip.Text = .SubItems(4).Text & " Bytes will save to "
                    ElseIf cntrEndStream <= 1 Then

                        .SubItems(2).Text = "Stream Stopped"
                        btnRip.Text = .SubItems(4).Text & " Bytes Recorded will save to "
                        btnRip.ForeColor = Color.Lime
                        With frmSave
                            .SaveVideo()
                        End With

                    Else
                        .SubItems(2).Text = "Wait for Stream"
                        cntrEndStream -= 1
                        btnRip.Text = .SubItems(4).Text & " Bytes - Finalizing .. " & cntrEndStream.ToString
                        ' The save dialog appears only after five ticks without growth and then
                        ' shows the remaining count each tick.
                        If cntrEndStream <= 25 Then
                            With frmSave
                                .Show()
                                .lblCnt.Text = cntrEndStream.ToString
                                .Refresh()
                                Application.DoEvents()
                            End With
                        End If

                    End If

                Else
                    ' The file at the path in column 6 does not exist, so only the button text
                    ' reports the problem.
                    btnRip.Text = "RECORDING ERROR "
                End If

                lvwCapture.Refresh()
            End With

        Catch
            VB.Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' sVidTitle is expected to look like "Name (Year)". sVideoInfo is passed ByVal and is only
    ''' used as a local buffer, so the caller's copy never changes. bErr reports a failed lookup,
    ''' and imdbRating is only written when a numeric rating is found.
    ''' </summary>
    Private Sub getOMDB(ByVal sVideoInfo As String, ByRef sVidTitle As String, _
                        ByRef sVideoInfoIMDB As String, _
                        ByRef sVideoDesc As String, _
                        ByRef sPicLink As String, ByRef bErr As Boolean, ByRef imdbRating As Decimal)

        Dim nPos As Integer, ePos As Integer
        Dim sRating As String

        bErr = False
        Try

            ' Example: "Heat (1995)" has "(" at 6, so nPos is 5. The name is Mid(1, 5) trimmed to
            ' "Heat", and the year is "1995)" from position 7 with the ")" removed. Without "("
            ' nPos becomes -1, Mid throws, and the Catch sets bErr.
            nPos = InStr(sVidTitle, "(") - 1
            ' The old file is deleted first because DownloadFile throws when the target file
            ' already exists.
            If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_x.txt") Then Kill(TmpPath & "\VQ_x.txt")
            My.Computer.Network.DownloadFile("http://www.omdbapi.com?i=&t=" & System.Net.WebUtility.UrlEncode(Trim(Mid(sVidTitle, 1, nPos))) & "&y=" & Replace(Mid(sVidTitle, nPos + 2), ")", ""), TmpPath & "\VQ_x.txt")
            sVideoInfo = sResult(TmpPath & "\VQ_x.txt")
            If InStr(sVideoInfo, "Movie not found") > 0 Then
                bErr = True
                Exit Sub
            End If

            ' Each field is extracted the same way: find the quoted key, find the next quote-comma
            ' after it, slice that span and strip the key prefix. If a key is missing, nPos is 0,
            ' InStr with start 0 throws, and the Catch sets bErr.
            nPos = InStr(1, sVideoInfo, "imdbID"":""")
            ePos = InStr(nPos, sVideoInfo, """,")
            sVideoInfoIMDB = "http://www.imdb.com/title/" & Replace(Mid(sVideoInfo, nPos, ePos - nPos), "imdbID"":""", "")

            nPos = InStr(1, sVideoInfo, "Plot"":""")
            ePos = InStr(nPos, sVideoInfo, """,")
            sVideoDesc = Replace(Mid(sVideoInfo, nPos, ePos - nPos), "Plot"":""", "")

            nPos = InStr(1, sVideoInfo, "Poster"":""")
            ePos = InStr(nPos, sVideoInfo, """,")
            sPicLink = Replace(Mid(sVideoInfo, nPos, ePos - nPos), "Poster"":""", "")

            nPos = InStr(1, sVideoInfo, "imdbRating"":""")
            ePos = InStr(nPos, sVideoInfo, """,")
            sRating = Replace(Mid(sVideoInfo, nPos, ePos - nPos), "imdbRating"":""", "")

            ' Val reads a value such as "7.8" as 7.8. When the value is "N/A" or not numeric, the
            ' caller's imdbRating keeps its previous value.
            If sRating <> "N/A" And IsNumeric(sRating) Then imdbRating = Val(sRating)

        Catch
            VB.Err.Clear()
            bErr = True
        End Try

    End Sub


    Private Sub btnVHDLeft_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVHDLeft.MouseEnter
        On Error Resume Next
        bScroll = True
        ' doScroll does not return until bScroll goes false, so this handler keeps running while
        ' the mouse stays over the button.
        doScroll("LEFT", brwVeeHD)
    End Sub

    Private Sub btnVHDLeft_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVHDLeft.MouseLeave
        bScroll = False
    End Sub

    Private Sub btnVHDRight_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVHDRight.MouseEnter
        bScroll = True
        doScroll("RIGHT", brwVeeHD)
    End Sub
    Private Sub btnVHDRight_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVHDRight.MouseLeave
        bScroll = False
    End Sub

    Private Sub btnVHDLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVHDLeft.Click
        ' A click jumps straight to the left edge instead of scrolling step by step.
        brwVeeHD.Document.Window.ScrollTo(0, 0)
    End Sub

    Private Sub btnVHDRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVHDRight.Click
        ' Scrolls to the full content width, which puts the view at the right-hand end.
        brwVeeHD.Document.Window.ScrollTo(brwVeeHD.Document.Window.Document.Body.ScrollRectangle.Width, 0)
    End Sub


    Private Sub SVLeft_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVLeft.MouseEnter
        bScroll = True
        doScroll("LEFT", brwStageVU)
    End Sub

    Private Sub SVLeft_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVLeft.MouseLeave
        bScroll = False
    End Sub

    Private Sub SVRight_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVRight.MouseEnter
        bScroll = True
        doScroll("RIGHT", brwStageVU)
    End Sub
    Private Sub SVRight_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVRight.MouseLeave
        bScroll = False
    End Sub

    Private Sub SVLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVLeft.Click
        brwStageVU.Document.Window.ScrollTo(0, 0)
    End Sub

    Private Sub SVRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SVRight.Click
        brwStageVU.Document.Window.ScrollTo(brwStageVU.Document.Window.Document.Body.ScrollRectangle.Width, 0)
    End Sub

    Private Sub PLLeft_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLLeft.MouseEnter
        bScroll = True
        doScroll("LEFT", brwPutlocker)
    End Sub

    Private Sub PLLeft_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLLeft.MouseLeave
        bScroll = False
    End Sub

    Private Sub PLRight_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLRight.MouseEnter
        bScroll = True
        doScroll("RIGHT", brwPutlocker)
    End Sub
    Private Sub PLRight_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLRight.MouseLeave
        bScroll = False
    End Sub

    Private Sub PLLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLLeft.Click
        brwPutlocker.Document.Window.ScrollTo(0, 0)
    End Sub

    Private Sub PLRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLRight.Click
        brwPutlocker.Document.Window.ScrollTo(brwPutlocker.Document.Window.Document.Body.ScrollRectangle.Width, 0)
    End Sub


    Private Sub WTLeft_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTLeft.MouseEnter
        bScroll = True
        doScroll("LEFT", brwWootly)
    End Sub

    Private Sub WTLeft_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTLeft.MouseLeave
        bScroll = False
    End Sub

    Private Sub WTRight_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTRight.MouseEnter
        bScroll = True
        doScroll("RIGHT", brwWootly)
    End Sub
    Private Sub WTRight_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTRight.MouseLeave
        bScroll = False
    End Sub

    Private Sub WTLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTLeft.Click
        brwWootly.Document.Window.ScrollTo(0, 0)
    End Sub

    Private Sub WTRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTRight.Click
        brwWootly.Document.Window.ScrollTo(brwWootly.Document.Window.Document.Body.ScrollRectangle.Width, 0)
    End Sub

    ''' <summary>
    ''' Moves the page one pixel per pass in direction sDir. The Application.DoEvents call lets the
    ''' matching MouseLeave handler run and clear bScroll, which ends the loop.
    ''' </summary>
    Private Sub doScroll(ByVal sDir As String, ByVal brw As MyWebBrowser)
        Dim nX As Integer

        Try
            While bScroll
                nX = brw.Document.Window.Document.Body.ScrollRectangle.Location.X
                If sDir = "RIGHT" Then
                    ' Stops at ScrollRectangle.Width. Past that point it keeps scrolling to that
                    ' same right edge on each pass.
                    If nX + 1 <= brw.Document.Window.Document.Body.ScrollRectangle.Width Then
                        nX = nX + 1
                        brw.Document.Window.ScrollTo(nX, 0)
                    Else
                        brw.Document.Window.ScrollTo(brw.Document.Window.Document.Body.ScrollRectangle.Width, 0)
                    End If
                ElseIf sDir = "LEFT" Then
                    ' Never scrolls below 0; at the left edge it keeps scrolling to 0 until the
                    ' mouse leaves.
                    If nX - 1 >= 0 Then
                        nX = nX - 1
                        brw.Document.Window.ScrollTo(nX, 0)
                    Else
                        brw.Document.Window.ScrollTo(0, 0)
                    End If
                End If
                Application.DoEvents()
            End While

        Catch
            VB.Err.Clear()
        End Try

    End Sub


    Public Sub showDescription(ByVal sTitle As String, ByVal sDesc As String)

        On Error Resume Next
        ' Closes any open notes window before its labels are refilled and it is shown again.
        frmNOTES.Close()
        frmNOTES.lblHelpTitle.Text = sTitle
        ' vbCrLf followed by vbCr puts a line break between the description and the fixed hint
        ' text.
        frmNOTES.lblHelpNotes.Text = sDesc & vbCrLf + vbCr + "Click to show Available Direct Links to play the video along with an IMDB information link and Links to search other sites on the net for this video title."
        frmNOTES.Show()

    End Sub

    ''' <summary>
    ''' Hides the notes window and stores the chosen title's details in form-level fields for later
    ''' use. It also sets theBrowser to brwMain, so the next link doMegavideo handles opens in
    ''' brwMain.
    ''' </summary>
    Public Sub saveDescription(ByVal sTitle As String, ByVal sDesc As String, ByVal sPicLink As String, ByVal sIMDB As String)

        frmNOTES.Hide()
        theBrowser = brwMain
        sVidDesc = sDesc
        sVidPicLink = sPicLink
        saveAsName = sTitle
        ' sQueueFileName is the title passed through FilteredName, while saveAsName keeps the
        ' title unchanged.
        sQueueFileName = FilteredName(sTitle)
        sIMDBInfo = sIMDB
        Application.DoEvents()

    End Sub

    Public Sub hideDescription()
        ' BGP is disabled while the notes window hides and enabled again right after.
        BGP.Enabled = False
        frmNOTES.Hide()
        BGP.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs on a timer to keep layout and button states in line with the current pages and windows.
    ''' On Error Resume Next lets a failing step be skipped without ending the rest of the tick.
    ''' </summary>
    Private Sub timAlign_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAlign.Tick
        On Error Resume Next

        AD_IGNORE.Text = BLOCKEDCNT.ToString

        ' The Google search window is hidden while this form is minimized or while BACKTOSUPPORT
        ' is visible.
        If Me.WindowState = FormWindowState.Minimized Or BACKTOSUPPORT.Visible = True Then
            frmGoogleSearch.Visible = False
        End If

        ' Of the maximize and normal-size buttons, only one is enabled at a time, on both this
        ' form and frmStreamer.
        If bMAXEDSCREEN Then
            frmStreamer.NORMSCREEN.Enabled = True
            NORMSCREEN.Enabled = True
            frmStreamer.MAXSCREEN.Enabled = False
            MAXSCREEN.Enabled = False
        Else
            frmStreamer.MAXSCREEN.Enabled = True
            MAXSCREEN.Enabled = True
            frmStreamer.NORMSCREEN.Enabled = False
            NORMSCREEN.Enabled = False
        End If

        BLOCKEDCNTDISP.Text = BLOCKEDCNT.ToString & " ads, malware and popups blocked so far!"

        If brwMain.Url.ToString Is Nothing Then
        ElseIf InStr(brwMain.Url.ToString, "imdb.com/search/title?") > 0 Then
            pnl_IMDB.Visible = True
            sLastIMDBPage = brwMain.Url.ToString
        Else
            pnl_IMDB.Visible = False
        End If

        With fTip
            ' Keeps fTip across the bottom of the primary screen, 30 pixels in from each side and
            ' 20 above the bottom edge.
            .Width = (Screen.PrimaryScreen.Bounds.Width - 60)
            fTip.Left = 30
            fTip.Top = (Screen.PrimaryScreen.Bounds.Height - fTip.Height - 20)
        End With

        ' All three right-arrow buttons are aligned with PLRight's width against the right edge of
        ' Panel5.
        btnVHDRight.Left = (Panel5.Width - PLRight.Width)
        SVRight.Left = (Panel5.Width - PLRight.Width)
        PLRight.Left = (Panel5.Width - PLRight.Width)

        ' Each combo box sits against the right edge of Panel5, with its label placed just to its
        ' left.
        cmbPutlocker.Left = (Panel5.Width - cmbPutlocker.Width)
        lblPL.Left = (cmbPutlocker.Left - lblPL.Width)

        cmbStageVU.Left = (Panel5.Width - cmbStageVU.Width)
        lblSV.Left = (cmbStageVU.Left - lblSV.Width)

        cmbVeeHD.Left = (Panel5.Width - cmbVeeHD.Width)
        lblVHD.Left = (cmbVeeHD.Left - lblVHD.Width)

        cmbWootly.Left = (Panel5.Width - cmbWootly.Width)
        lblWT.Left = (cmbWootly.Left - lblWT.Width)

        With frmStreamer
            If .Visible Then
                .pnlTop.BringToFront()

                ' And binds tighter than Or. Download is hidden when brwFlv shows neither an
                ' RT.htm page nor a docs.google.com page, or when either of the other two URL
                ' tests matches.
                If InStr(.brwFlv.Url.ToString, "RT.htm") = 0 And InStr(.brwFlv.Url.ToString, "docs.google.com") = 0 Or InStr(brwMain.Url.ToString, "streamhost.example") > 0 Or InStr(brwYouTube.Url.ToString, "MovieOfTheWeek") > 0 Then
                    .DOWNLOAD.Visible = False
                    .dlButton.Visible = False
                Else
                    ' Otherwise download is shown for an RT.htm page only when RTmp4DownloadLink
                    ' was found, and always for a docs.google.com page.
                    If InStr(.brwFlv.Url.ToString, "RT.htm") > 0 And RTmp4DownloadLink <> "NOT FOUND" Or InStr(.brwFlv.Url.ToString, "docs.google.com") > 0 Then
                        .DOWNLOAD.Visible = True
                        .dlButton.Visible = True
                    End If

                End If

                ' While recording, the streamer's status label mirrors the byte count from capture
                ' column 4.
                If btnRip.ForeColor = Color.Crimson Then
                    .lblRecStatus.Visible = True
                    .lblRecStatus.Text = "RECORDING: " & lvwCapture.Items(0).SubItems(4).Text & " Bytes - save to "
                    .saveas1.Visible = True
                End If

                btnSHOW_STREAMER.Visible = True
            Else
                btnSHOW_STREAMER.Visible = False
            End If
        End With

        If frmCatch.Visible Then
            ' The catch window closes itself once the YouTube browser reaches that page.
            If InStr(brwYouTube.Url.ToString, "braneDorPurchase.htm") > 0 Then
                frmCatch.Close()
            End If
        End If

        Application.DoEvents()

    End Sub

End Class
