''' <summary>
''' Runs Google movie searches from a strip of drop-down lists in an embedded browser and forwards
''' the chosen term to one of two supported sites in frmMain's browser. Picking a list value hides
''' the other lists and stores the list's kind in the shared GOOGLE_ParmType. It then either loads
''' Google results here or calls SearchByParamType directly. Links followed inside the Google page
''' pass through the Navigating handler, which pulls the query out of the URL and hands it to
''' SearchByParamType. The bGoogleStartUp flag mutes every TextChanged handler and cancels
''' navigation while lists are reset by code. A timer holds the results page at the vertical offset
''' the user sets with a scrollbar, and the form switches between a 28-pixel collapsed and a
''' 310-pixel expanded height.
''' </summary>
Public Class frmGoogleSearch
    ''' <summary>
    ''' While True, every TextChanged handler returns at once and every navigation is cancelled. It
    ''' starts True so nothing fires during load, and is lowered at the end of ShowAllParams and
    ''' again on the first Activated event.
    ''' </summary>
    Private bGoogleStartUp As Boolean = True

    ''' <summary>
    ''' On each tick while results are shown, scrolls the page to x=1 and y=GOOGLE_VerticalFRAMELoc
    ''' and hides its scrollbars. This keeps page loads or mouse wheel scrolling from moving the
    ''' framed area away from the part the form shows.
    ''' </summary>
    Private Sub timAlign_Tick(sender As Object, e As EventArgs) Handles timAlign.Tick
        On Error Resume Next
        If brwGoogleMovies.Visible Then
            ' Returns until a page exists, because the Document chain below needs a loaded page.
            If brwGoogleMovies.Url Is Nothing Or brwGoogleMovies.Document Is Nothing Then Exit Sub
            brwGoogleMovies.Document.Window.ScrollTo(1, GOOGLE_VerticalFRAMELoc)
            brwGoogleMovies.Document.Body.Style = "overflow:hidden"
        End If
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Fires after each page load. It reveals the toggle, refresh and alignment controls and sets
    ''' the scrollbar's range to the page height, so the range covers every offset the timer can
    ''' scroll to.
    ''' </summary>
    Private Sub brwGoogleMovies_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles brwGoogleMovies.DocumentCompleted
        On Error Resume Next
        btnToggleGooglePanel.Visible = True
        btnRefreshGOOGLE_Movies.Visible = True
        GOOGLE_ScrollBar.Visible = True
        GOOGLE_ScrollBar.Minimum = 1
        GOOGLE_ScrollBar.Maximum = brwGoogleMovies.Document.Body.ScrollRectangle.Height
        brwGoogleMovies.Document.Body.Style = "overflow:hidden"
        ' The panel expands only when the page text holds one of two marker strings from a Google
        ' movie-list result. Any other page leaves it collapsed.
        If brwGoogleMovies.Visible = False Then
            If InStr(brwGoogleMovies.DocumentText, ">Most popular first</a>") > 0 Or InStr(brwGoogleMovies.DocumentText, ">Movies frequently mentioned on the web</span>") > 0 Then
                brwGoogleMovies.Visible = True
                pnlGOOGLE_Search.Height = 310
                btnToggleGooglePanel.Image = My.Resources.FLASHUP
                Me.Height = 310
            End If
        Else
            ' If the browser was already visible, a finished load collapses the form back to 28
            ' pixels until the toggle opens it again.
            closeGOOGLE()
        End If
    End Sub

    ''' <summary>
    ''' Marking each key press handled blocks typed characters, so these lists change only by
    ''' picking an item or by code. The five KeyPress handlers below do the same for the other
    ''' lists.
    ''' </summary>
    Private Sub cmbSelectSupportedSite_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbSelectSupportedSite.KeyPress
        e.Handled = True
    End Sub

    Private Sub cmbGOOGLE_Actors_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGOOGLE_Actors.KeyPress
        e.Handled = True
    End Sub

    Private Sub cmbGOOGLE_Actresses_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGOOGLE_Actresses.KeyPress
        e.Handled = True
    End Sub
    Private Sub cmbGOOGLE_Directors_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGOOGLE_Directors.KeyPress
        e.Handled = True
    End Sub
    Private Sub cmbGOOGLE_Genre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGOOGLE_Genre.KeyPress
        e.Handled = True
    End Sub
    Private Sub cmbGOOGLE_Top250IMDB_Movies_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGOOGLE_Top250IMDB_Movies.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Brings all lists back to their placeholders so a different kind of search can be chosen.
    ''' </summary>
    Private Sub btnGOOGLE_NEW_PARAM_SEARCH_Click(sender As Object, e As EventArgs) Handles btnGOOGLE_NEW_PARAM_SEARCH.Click
        InitGoogleFrame()
    End Sub

    ''' <summary>
    ''' Searches only when the text is exactly four digits inside the accepted range. For example,
    ''' the placeholder "Year" set by ShowAllParams fails IsNumeric, so nothing happens. Only Google
    ''' is loaded here; the site search follows from the Navigating handler.
    ''' </summary>
    Private Sub cmbYear_TextChanged(sender As Object, e As EventArgs) Handles cmbYear.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        If IsNumeric(cmbYear.Text) And Len(cmbYear.Text) = 4 Then
            If Val(cmbYear.Text) >= 1920 And Val(cmbYear.Text) <= 2014 Then
                HideAllParams()
                cmbYear.Visible = True
                GOOGLE_ParmType = "Year"
                lblSearchPrompt.Text = "Find Year: "
                ' Spaces become '+' and "+movies" is appended; the Navigating handler strips that
                ' suffix again to recover the term.
                brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbYear.Text, " ", "+") & "+movies")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Callers re-show only the list they belong to after this, so one list stays visible next to
    ''' the new-search button.
    ''' </summary>
    Private Sub HideAllParams()
        On Error Resume Next
        cmbGOOGLE_Actors.Visible = False
        cmbGOOGLE_Actresses.Visible = False
        cmbGOOGLE_Directors.Visible = False
        cmbGOOGLE_Genre.Visible = False
        cmbGOOGLE_Top250IMDB_Movies.Visible = False
        cmbYear.Visible = False
        btnGOOGLE_NEW_PARAM_SEARCH.Visible = True
    End Sub

    ''' <summary>
    ''' Each Text assignment below raises a TextChanged event. The flag is raised first so those
    ''' handlers do not search for the placeholder words.
    ''' </summary>
    Private Sub ShowAllParams()
        On Error Resume Next
        bGoogleStartUp = True
        lblSearchPrompt.Text = "FIND: "
        cmbGOOGLE_Actors.Visible = True
        cmbGOOGLE_Actors.Text = "Actor"

        cmbGOOGLE_Actresses.Visible = True
        cmbGOOGLE_Actresses.Text = "Actress"

        cmbGOOGLE_Directors.Visible = True
        cmbGOOGLE_Directors.Text = "Director"

        cmbGOOGLE_Genre.Visible = True
        cmbGOOGLE_Genre.Text = "Genre"

        cmbGOOGLE_Top250IMDB_Movies.Visible = True
        cmbGOOGLE_Top250IMDB_Movies.Text = "Movie"

        cmbYear.Visible = True
        cmbYear.Text = "Year"
        btnGOOGLE_NEW_PARAM_SEARCH.Visible = False
        ' Lowering the flag last re-arms the handlers.
        bGoogleStartUp = False
    End Sub

    ''' <summary>
    ''' GOOGLE_ParmType "NOTSET" means no list has been used yet, so picking a site just opens its
    ''' home page in frmMain's browser. Otherwise the last search is rerun for the new site. Movie
    ''' goes straight to SearchByParamType, and the other kinds reload Google, whose navigation then
    ''' reaches the site search.
    ''' </summary>
    Private Sub cmbSelectSupportedSite_TextChanged(sender As Object, e As EventArgs) Handles cmbSelectSupportedSite.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        If GOOGLE_ParmType = "NOTSET" Then
            frmMain.brwMain.Navigate("http://" & cmbSelectSupportedSite.Text)
            Exit Sub
        End If

        Select Case GOOGLE_ParmType
            Case "Movie"
                SearchByParamType("NORMAL", Replace(cmbGOOGLE_Top250IMDB_Movies.Text, " ", "+"))
            Case "Actor"
                brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbGOOGLE_Actors.Text, " ", "+") & "+movies")
            Case "Actress"
                brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbGOOGLE_Actresses.Text, " ", "+") & "+movies")
            Case "Director"
                brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbGOOGLE_Directors.Text, " ", "+") & "+movies")
            Case "Genre"
                brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(Trim(cmbGOOGLE_Genre.Text), " ", "+") & "+movies")
            Case "Year"
                ' The year is checked again because the list text may be the placeholder.
                If Val(cmbYear.Text) >= 1920 And Val(cmbYear.Text) <= 2014 Then
                    brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbYear.Text, " ", "+") & "+movies")
                End If
            Case Else
                ' Any other GOOGLE_ParmType value shows a message box.
                MsgBox("error")
        End Select
    End Sub

    ''' <summary>
    ''' This handler sets the pattern shared by the actress, director and genre handlers. It keeps
    ''' only its own list visible, records its kind, relabels the prompt and loads Google for the
    ''' text. For example, "A B" becomes "search?q=A+B+movies".
    ''' </summary>
    Private Sub cmbGOOGLE_Actors_TextChanged(sender As Object, e As EventArgs) Handles cmbGOOGLE_Actors.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        HideAllParams()
        cmbGOOGLE_Actors.Visible = True
        GOOGLE_ParmType = "Actor"
        lblSearchPrompt.Text = "Find Actor: "
        brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbGOOGLE_Actors.Text, " ", "+") & "+movies")
    End Sub

    Private Sub cmbGOOGLE_Actresses_TextChanged(sender As Object, e As EventArgs) Handles cmbGOOGLE_Actresses.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        HideAllParams()
        cmbGOOGLE_Actresses.Visible = True
        GOOGLE_ParmType = "Actress"
        lblSearchPrompt.Text = "Find Actress: "
        brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbGOOGLE_Actresses.Text, " ", "+") & "+movies")
    End Sub

    Private Sub cmbGOOGLE_Directors_TextChanged(sender As Object, e As EventArgs) Handles cmbGOOGLE_Directors.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        HideAllParams()
        cmbGOOGLE_Directors.Visible = True
        GOOGLE_ParmType = "Director"
        lblSearchPrompt.Text = "Find Director: "
        brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(cmbGOOGLE_Directors.Text, " ", "+") & "+movies")
    End Sub

    Private Sub cmbGOOGLE_Genre_TextChanged(sender As Object, e As EventArgs) Handles cmbGOOGLE_Genre.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        HideAllParams()
        cmbGOOGLE_Genre.Visible = True
        GOOGLE_ParmType = "Genre"
        lblSearchPrompt.Text = "Find Genre: "
        ' Trim drops list padding first. For example, " Drama " becomes "q=Drama+movies", not
        ' "q=+Drama++movies".
        brwGoogleMovies.Navigate("https://www.google.com/search?q=" & Replace(Trim(cmbGOOGLE_Genre.Text), " ", "+") & "+movies")
    End Sub

    ''' <summary>
    ''' Movie titles skip Google and go straight to the site search.
    ''' </summary>
    Private Sub cmbGOOGLE_Top250IMDB_Movies_TextChanged(sender As Object, e As EventArgs) Handles cmbGOOGLE_Top250IMDB_Movies.TextChanged
        On Error Resume Next
        If bGoogleStartUp Or bClosingProgram Then Exit Sub
        HideAllParams()
        cmbGOOGLE_Top250IMDB_Movies.Visible = True
        GOOGLE_ParmType = "Movie"
        lblSearchPrompt.Text = "Find Movie: "
        SearchByParamType("NORMAL", Replace(cmbGOOGLE_Top250IMDB_Movies.Text, " ", "+"))
    End Sub

    ''' <summary>
    ''' Every navigation of the Google browser passes here, including the ones this form starts.
    ''' Navigations that reach SearchByParamType are not cancelled, so the Google page still loads
    ''' alongside the site search.
    ''' </summary>
    Private Sub brwGoogleMovies_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles brwGoogleMovies.Navigating
        On Error Resume Next
        Dim iQfromStart As Integer
        Dim iQtoEnd As Integer
        Dim sSearch As String


        ' Cancels navigation during startup or closing, and for blank pages, script links and
        ' Google+ links. It also cancels an empty query, since "q=+movies" is what an empty list
        ' text produces.
        If bGoogleStartUp Or bClosingProgram Or InStr(e.Url.ToString, "about:blank") > 0 Or InStr(e.Url.ToString, "q=+movies") > 0 Or InStr(e.Url.ToString, "**") > 0 Or InStr(e.Url.ToString, "javascript") > 0 Or InStr(e.Url.ToString, "https://plus.google.com") > 0 Then
            e.Cancel = True
            Exit Sub
        End If
        ' Removing the suffixes leaves only the user's terms in the query.
        sSearch = Replace(e.Url.ToString, "+movies", "") 'This is how it comes from Google
        sSearch = Replace(sSearch, "+movie", "")
        ' A followed result link carries its query as a fragment "#q=...&stick=...". For
        ' "#q=X+Y&stick=Z", Mid takes iQtoEnd-iQfromStart characters from the '#', giving
        ' "#q=X+Y", and then "X+Y".
        iQfromStart = InStr(sSearch, "#q=")
        iQtoEnd = InStr(sSearch, "&stick=")
        If iQfromStart > 0 And iQtoEnd > 0 Then
            sSearch = Replace(Mid(sSearch, iQfromStart, iQtoEnd - iQfromStart), "#q=", "")
            SearchByParamType("GOOGLE", sSearch) 'Google search must be done differently than specified
            Exit Sub
        End If
        iQfromStart = InStr(sSearch, "?q=") 'Normal search
        If iQfromStart > 0 Then
            sSearch = Replace(Mid(sSearch, iQfromStart), "?q=", "")
            SearchByParamType("NORMAL", sSearch)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' sTermSource "GOOGLE" means sSearch came from a clicked Google link. "NORMAL" means it came
    ''' from the selected list value.
    ''' </summary>
    Private Sub SearchByParamType(sTermSource As String, sSearch As String)
        ' Picks the target URL from the site list text and GOOGLE_ParmType. sSearch is used only
        ' where the code reads it; several branches read the list text instead.
        On Error Resume Next
        ' "Site" is the unpicked placeholder, so the first site becomes the default. The flag is
        ' raised so setting the text does not re-enter the site handler.
        If cmbSelectSupportedSite.Text = "Site" Then
            bGoogleStartUp = True
            cmbSelectSupportedSite.Text = "VEEHD.COM"
            bGoogleStartUp = False
        End If
        eval("GOOGLE Search: " & cmbSelectSupportedSite.Text & " : " & GOOGLE_ParmType)
        With frmMain
            Select Case cmbSelectSupportedSite.Text
                Case "VEEHD.COM"
                    Select Case GOOGLE_ParmType
                        Case "Movie"
                            ' Movie searches always use the movie list text, whatever sTermSource
                            ' is.
                            .brwMain.Navigate("http://veehd.com/search?q=" & Replace(cmbGOOGLE_Top250IMDB_Movies.Text, " ", "+"))
                            Exit Select
                        Case "Year"

                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://veehd.com/search?q=" & sSearch)
                            Else
                                .brwMain.Navigate("http://veehd.com/search?q=" & cmbYear.Text)
                            End If
                            Exit Select
                        ' A Google-sourced term goes to the plain query search. A list term goes
                        ' to tag search with hyphens removed and "t=pop" added, so "A+B" becomes
                        ' "search?tag=A+B&t=pop".
                        Case "Actor", "Actress", "Director", "Genre"
                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://veehd.com/search?q=" & sSearch)
                                Exit Sub
                            End If
                            .brwMain.Navigate("http://veehd.com/search?tag=" & Replace(sSearch, "-", "") & "&t=pop")
                        Case Else
                            MsgBox("Param error")
                    End Select
                ' On the second site, Google-sourced terms all go to title search ("&s=t"). List
                ' terms use a mode per kind: "&s=a" for actors and actresses, "&s=d" for
                ' directors, a lowercased genre path, or a year path. List text is inserted here
                ' without turning spaces into '+'.
                Case "viooz.ac"
                    Select Case GOOGLE_ParmType
                        Case "Movie"
                            .brwMain.Navigate("http://viooz.ac/search?q=" & cmbGOOGLE_Top250IMDB_Movies.Text & "&s=t")
                        Case "Actor"
                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://viooz.ac/search?q=" & sSearch & "&s=t")
                                Exit Select
                            End If
                            .brwMain.Navigate("http://viooz.ac/search?q=" & cmbGOOGLE_Actors.Text & "&s=a")
                            Exit Select
                        Case "Actress"
                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://viooz.ac/search?q=" & sSearch & "&s=t")
                                Exit Select
                            End If
                            .brwMain.Navigate("http://viooz.ac/search?q=" & cmbGOOGLE_Actresses.Text & "&s=a")
                            Exit Select
                        Case "Director"
                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://viooz.ac/search?q=" & sSearch & "&s=t")
                                Exit Select
                            End If
                            .brwMain.Navigate("http://viooz.ac/search?q=" & cmbGOOGLE_Directors.Text & "&s=d")
                            Exit Select
                        Case "Genre"
                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://viooz.ac/search?q=" & sSearch & "&s=t")
                                Exit Select
                            End If
                            .brwMain.Navigate("http://viooz.ac/movies/" & Trim(LCase(cmbGOOGLE_Genre.Text)) & "/")
                            Exit Select
                        Case "Year"
                            If sTermSource = "GOOGLE" Then
                                .brwMain.Navigate("http://viooz.ac/search?q=" & sSearch & "&s=t")
                                Exit Select
                            End If
                            .brwMain.Navigate("http://viooz.ac/year/" & cmbYear.Text)
                            Exit Select
                        Case Else
                            MsgBox("Param error")
                            Exit Select
                    End Select
                    ' After a Google-sourced, non-Movie search, the term is shown with '+' turned
                    ' back to spaces in an editable box next to a retry button. Otherwise both are
                    ' hidden. Only the second site changes these controls.
                    If GOOGLE_ParmType <> "Movie" And sTermSource = "GOOGLE" Then
                        txtGOOGLE_LINK_STRING.Text = Replace(sSearch, "+", " ")
                        txtGOOGLE_LINK_STRING.Visible = True
                        btnGOOGLE_RETRY.Visible = True
                    Else
                        txtGOOGLE_LINK_STRING.Visible = False
                        btnGOOGLE_RETRY.Visible = False
                    End If
                Case Else
                    MsgBox("Param error")
                    Exit Select
            End Select
        End With
    End Sub

    Private Sub btnGOOGLE_RETRY_Click(sender As Object, e As EventArgs) Handles btnGOOGLE_RETRY.Click
        ' Edited text is turned back into '+' form and resubmitted as Google-sourced, so it takes
        ' the Google branches above.
        SearchByParamType("GOOGLE", Replace(txtGOOGLE_LINK_STRING.Text, " ", "+"))
    End Sub

    Private Sub btnRefreshGOOGLE_Movies_Click(sender As Object, e As EventArgs) Handles btnRefreshGOOGLE_Movies.Click
        On Error Resume Next
        ' Reloads the page, which fires DocumentCompleted again.
        brwGoogleMovies.Refresh()
        My.Application.DoEvents()
    End Sub


    Private Sub btnToggleGooglePanel_Click(sender As Object, e As EventArgs) Handles btnToggleGooglePanel.Click
        On Error Resume Next

        ' A height of 28 is the collapsed state set by closeGOOGLE.
        If pnlGOOGLE_Search.Height = 28 Then
            openGOOGLE()
        Else
            closeGOOGLE()

        End If

    End Sub

    ''' <summary>
    ''' Expands only when the loaded page has one of the same two markers DocumentCompleted checks,
    ''' so toggling open on any other page does nothing.
    ''' </summary>
    Public Sub openGOOGLE()

        If InStr(brwGoogleMovies.DocumentText, ">Most popular first</a>") > 0 Or InStr(brwGoogleMovies.DocumentText, ">Movies frequently mentioned on the web</span>") > 0 Then
            brwGoogleMovies.Visible = True
            pnlGOOGLE_Search.Height = 310
            btnToggleGooglePanel.Image = My.Resources.FLASHUP
            GOOGLE_ScrollBar.Visible = True
            Me.Height = 310
        End If

    End Sub

    ''' <summary>
    ''' Sets the collapsed height of 28 that the toggle tests for.
    ''' </summary>
    Public Sub closeGOOGLE()
        brwGoogleMovies.Visible = False
        pnlGOOGLE_Search.Height = 28
        btnToggleGooglePanel.Image = My.Resources.FLASHDOWN
        GOOGLE_ScrollBar.Visible = False
        Me.Height = 28
    End Sub

    ''' <summary>
    ''' The timer is stopped during the reset so it cannot scroll a page mid-reset. The browser's
    ''' own scrollbars are turned off because GOOGLE_ScrollBar sets the offset instead.
    ''' ShowAllParams re-arms the list handlers before the timer restarts.
    ''' </summary>
    Public Sub InitGoogleFrame()
        timAlign.Enabled = False
        closeGOOGLE()
        btnToggleGooglePanel.Visible = False
        brwGoogleMovies.ScrollBarsEnabled = False
        GOOGLE_ScrollBar.Visible = False
        ShowAllParams()
        btnRefreshGOOGLE_Movies.Visible = False
        timAlign.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the tooltip form with alignment help while the pointer is over the scrollbar.
    ''' </summary>
    Private Sub GOOGLE_ScrollBar_MouseEnter(sender As Object, e As EventArgs) Handles GOOGLE_ScrollBar.MouseEnter
        fTip.Show()
        fTip.Msg.Text = "Adjust this scrollbar to align the Google Movie Search Bar in the GOOGLE FRAME"
    End Sub

    Private Sub GOOGLE_ScrollBar_MouseLeave(sender As Object, e As EventArgs) Handles GOOGLE_ScrollBar.MouseLeave
        fTip.Hide()
    End Sub

    Private Sub GOOGLE_ScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles GOOGLE_ScrollBar.Scroll
        On Error Resume Next
        ' Only stores the offset; the next timer tick applies it to the page.
        GOOGLE_VerticalFRAMELoc = GOOGLE_ScrollBar.Value
    End Sub

    Private Sub frmGoogleSearch_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Makes sure the flag is down once the form is active, even if no reset has lowered it.
        If bGoogleStartUp Then
            bGoogleStartUp = False
        End If
    End Sub

    Private Sub frmGoogleSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Uses the custom renderer for the bottom toolstrip, resets the search controls, and
        ' places the form at the top-left corner, spanning the primary screen's width.
        TS_GOOGLE_BOTTOM.Renderer = New CustomProfessionalRenderer

        InitGoogleFrame()
        Me.Left = 0
        Me.Top = 0
        Me.Width = Screen.PrimaryScreen.Bounds.Width
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hides rather than closes, so lists, page and offset survive until shown again.
        Me.Hide()
    End Sub

    Private Sub cmbGOOGLE_Actors_MouseHover(sender As Object, e As EventArgs) Handles cmbGOOGLE_Actors.MouseHover
        ' Hovering opens the list; the five MouseHover handlers below do the same for the other
        ' lists.
        cmbGOOGLE_Actors.DroppedDown = True
    End Sub

    Private Sub cmbGOOGLE_Actresses_MouseHover(sender As Object, e As EventArgs) Handles cmbGOOGLE_Actresses.MouseHover
        cmbGOOGLE_Actresses.DroppedDown = True
    End Sub

    Private Sub cmbYear_MouseHover(sender As Object, e As EventArgs) Handles cmbYear.MouseHover
        cmbYear.DroppedDown = True
    End Sub

    Private Sub cmbGOOGLE_Top250IMDB_Movies_MouseHover(sender As Object, e As EventArgs) Handles cmbGOOGLE_Top250IMDB_Movies.MouseHover
        cmbGOOGLE_Top250IMDB_Movies.DroppedDown = True
    End Sub

    Private Sub cmbGOOGLE_Genre_MouseHover(sender As Object, e As EventArgs) Handles cmbGOOGLE_Genre.MouseHover
        cmbGOOGLE_Genre.DroppedDown = True
    End Sub

    Private Sub cmbGOOGLE_Directors_MouseHover(sender As Object, e As EventArgs) Handles cmbGOOGLE_Directors.MouseHover
        cmbGOOGLE_Directors.DroppedDown = True
    End Sub
End Class
