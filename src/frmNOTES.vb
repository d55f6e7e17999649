''' <summary>
''' Shows a help or status note whose placement depends on the text of lblHelpTitle. Most titles
''' place the note near the cursor relative to frmMain and fade it in. A fixed set of titles show
''' the note at full opacity, either bottom-left or centred on the primary screen. timRefresh is
''' started by activation, raises opacity on each tick and is stopped on closing.
''' </summary>
Public Class frmNOTES
    Private Sub frmNOTES_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        On Error Resume Next
        If lblHelpTitle.Text <> "FILE CONVERSION" And _
           lblHelpTitle.Text <> "VIDEO SAVED" And _
           lblHelpTitle.Text <> "RECORDING OTHER SITE VIDEOS" And _
           lblHelpTitle.Text <> "MANUAL VIDEO RECORDING INSTRUCTIONS" And _
           InStr(lblHelpTitle.Text, "COUNT DOWN TO SAVE:") = 0 And _
           lblHelpTitle.Text <> "PROGRAM TIPS" And _
           lblHelpTitle.Text <> "TV EPISODES - HELP" And _
           lblHelpTitle.Text <> "Youtube Downloader Help" And _
           lblHelpTitle.Text <> "Search For Videos" And _
           lblHelpTitle.Text <> "IMPORTANT: SCROLLING VIOOZ" And _
           lblHelpTitle.Text <> "Catching A Movie or Link" And _
           lblHelpTitle.Text <> "GLOWGAZE" And _
           lblHelpTitle.Text <> "AD IGNORE !" And _
           lblHelpTitle.Text <> "PRIMEWIRE.AG" And _
           lblHelpTitle.Text <> "End of Content" And _
           lblHelpTitle.Text <> "WELCOME - Getting Started" And _
           lblHelpTitle.Text <> "INTERNET STREAMER & RECORDER HELP" Then

            ' Only the first activation of a showing places the note and fades it in.
            If Me.timRefresh.Enabled Then Exit Sub
            ' Only X changes and Y stays at the cursor. With frmMain.Width 1000 and Me.Width 300,
            ' cursor X 300 gives 500 and X 700 gives 200. X 500 takes the first case, and X above
            ' 1000 matches neither, so it is kept.
            Dim p As Point = Cursor.Position
            Select Case p.X
                Case 0 To frmMain.Width / 2
                    p.X = frmMain.Width / 2
                Case frmMain.Width / 2 To frmMain.Width
                    p.X = (frmMain.Width / 2) - Me.Width
            End Select
            ' Starting fully transparent lets timRefresh fade the note in: at 0.01 per tick it
            ' reaches 1 after about 100 ticks.
            Me.Opacity = 0
            Me.timRefresh.Enabled = True
            Me.Location = p

            Exit Sub
        End If
        ' Fixed-title notes appear at once, so any fade still running is stopped.
        Me.timRefresh.Enabled = False
        Me.Opacity = 1
        If InStr(lblHelpTitle.Text, "COUNT DOWN TO SAVE:") > 0 Or lblHelpTitle.Text = "VIDEO SAVED" Or _
           lblHelpTitle.Text = "PROGRAM TIPS" Or lblHelpTitle.Text = "RECORDING OTHER SITE VIDEOS" Or lblHelpTitle.Text = "MANUAL VIDEO RECORDING INSTRUCTIONS" Then
            ' Bottom-left, flush with the lower edge of the primary screen.
            Me.Left = 20
            Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height
        Else
            If lblHelpTitle.Text = "WELCOME - Getting Started" Or lblHelpTitle.Text = "INTERNET STREAMER & RECORDER HELP" Then
                ' Resizing happens before centring so the centring uses the enlarged size.
                Me.Height = 500
                Me.Width = 800
                lblHelpNotes.Height = 400
                Me.Refresh()
            End If
            'Center the Screen
            Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
            Me.Top = (Screen.PrimaryScreen.Bounds.Height / 2) - (Me.Height / 2)
        End If
        Me.Refresh()
        My.Application.DoEvents()
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        On Error Resume Next

        ' For a count-down note, closing it also cancels the pending save.
        If InStr(lblHelpTitle.Text, "COUNT DOWN TO SAVE:") > 0 Then CancelRip()

        ' Sets frmMain enabled on every close, whatever its earlier state.
        frmMain.Enabled = True
        Me.Close()
    End Sub

    Private Sub timRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timRefresh.Tick
        On Error Resume Next

        If Me.Opacity < 1 Then
            Me.Opacity += 0.01
        End If
    End Sub

    Private Sub frmNOTES_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stops the fade so no tick runs while the form closes.
        Me.timRefresh.Enabled = False
    End Sub
End Class
