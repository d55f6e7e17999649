' Runs before each page load in the main browser and decides whether the load goes ahead, is
' cancelled, or is replaced by another Navigate call. Certain list URLs leaving the blank start
' page are reissued through Navigate. Clicking an IMDB title from a US title-search listing
' becomes a search on the site chosen in IMDB_SelectSite. Any other URL is passed to PreNav, and a
' load that is not cancelled marks the toolbar as busy. It shares state with the rest of the form
' through sRedditPage, theBrowser, theBrowserTOZOOM and bStartUp.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub brwMain_Navigating(sender As Object, e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles brwMain.Navigating
        ' A runtime error in any statement is skipped and the next statement runs, so one bad
        ' value does not stop the later steps.
        On Error Resume Next

        If frmResponse.Visible Then frmResponse.Close()
        ' Only the first keyword is compared in upper case; the other keywords must match case
        ' exactly.
        If brwMain.DocumentTitle.ToString = "Enter a Page or File Name" And e.Url.ToString <> sRedditPage And (InStr(UCase(e.Url.ToString), UCase("fullmoviesongoogle")) > 0 Or InStr(e.Url.ToString, "fulltvshowsonvimeo") > 0 Or InStr(e.Url.ToString, "Fullmoviesonvimeo") > 0 Or InStr(e.Url.ToString, "kungfuonyoutube") > 0 Or InStr(e.Url.ToString, "fullmoviesonyoutube") > 0 Or InStr(e.Url.ToString, "FullMovieonViooz") > 0 Or InStr(e.Url.ToString, "fulltvshowsonyoutube") > 0 Or InStr(e.Url.ToString, "FullMoviesonSockshare") > 0 Or InStr(e.Url.ToString, "fullforeignmovies") > 0 Or InStr(e.Url.ToString, "FullMoviesDailyMotion") > 0) Then
            ' When leaving the blank start page for a curated list, the URL is kept in sRedditPage
            ' and reissued through Navigate instead of this navigation; that Navigate goes through.
            sRedditPage = e.Url.ToString
            brwMain.Navigate(sRedditPage)
            e.Cancel = True
            Exit Sub
        End If
        theBrowser = brwMain 'used for when all other forms are closed
        If InStr(e.Url.ToString, "imdb.com/title/") > 0 Then
            ' The rewrite only applies when the click comes from this particular IMDB search
            ' listing, because the title is read from that page's markup.
            If InStr(brwMain.Url.ToString, "search/title?at=0&countries=us") > 0 Then
                Dim j As Integer, tSearch As String
                j = InStr(e.Url.ToString, "/title/tt")
                If j > 0 Then
                    tSearch = Mid(e.Url.ToString, j)
                    ' The page text is searched for the clicked title's path; the first
                    ' title="..." after that point is taken as the title's name.
                    j = InStr(brwMain.DocumentText, tSearch)
                    If j > 0 Then
                        j = InStr(j, brwMain.DocumentText, "title=""")
                        If j > 0 Then
                            tSearch = Mid(brwMain.DocumentText, j)
                            tSearch = Replace(tSearch, "title=""", "")
                            j = InStr(tSearch, """><img")
                            If j > 0 Then
                                tSearch = Mid(tSearch, 1, j - 1)
                                ' Text from " (" on is cut off, so "Some Movie (2010)" becomes
                                ' "Some Movie", which UrlEncode then turns into "Some+Movie".
                                j = InStr(tSearch, " (")
                                If j > 0 Then
                                    tSearch = Mid(tSearch, 1, j - 1)
                                End If
                                tSearch = System.Net.WebUtility.UrlEncode(System.Net.WebUtility.HtmlDecode(tSearch))

                                ' Cancellation is set before the site is chosen, so an unsupported
                                ' site leaves the click doing nothing except showing the message.
                                e.Cancel = True
                                Select Case IMDB_SelectSite.Text
                                    Case "viooz.ac"
                                        brwMain.Navigate("http://viooz.co/search?q=" & tSearch & "&s=t")
                                    Case "VEEHD.COM"
                                        brwMain.Navigate("http://veehd.com/search?q=" & tSearch)
                                    Case "LEVIDIA.CH"
                                        brwMain.Navigate("http://www.levidia.ch/search.php?q=" & tSearch)
                                    Case "STAGEVU.COM"
                                        brwMain.Navigate("http://stagevu.com/search?for=" & tSearch & "&in=Videos")
                                    Case Else
                                        MsgBox("Site NOT Supported")
                                        Exit Sub
                                End Select

                                ' A replacement search starts without reaching PreNav or the busy
                                ' indicator below.
                                fTip.Show()
                                fTip.Msg.Text = "ATTENTION: Select the 'Using IMDB Search Engine' option again to change your search parameters."
                                fTip.Opacity = 1
                                Exit Sub
                            End If
                        End If
                    End If

                End If


            End If

        End If

        ' At this point e.Cancel can only have been set by PreNav, because every earlier path that
        ' cancels also exits.
        If PreNav(e.Url.ToString) Then e.Cancel = True
        If frmCatch.Visible Then frmCatch.cmbSave.Text = brwMain.DocumentTitle
        If Not e.Cancel Then
            theBrowserTOZOOM = brwMain
            If Not bStartUp Then ShowCancelNav(e.Url.ToString)

            btnRefresh.Image = My.Resources.busy
            btnRefresh.ToolTipText = "Receiving data from the NET .."
        End If

        ' Pumps pending messages so the busy image and tooltip are drawn before the page starts
        ' loading.
        Application.DoEvents()
    End Sub

End Class
