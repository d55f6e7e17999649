''' <summary>
''' Asks whether to record a newly detected video stream, using state shared with frmMain and
''' frmStreamer. Loading the form, the Yes button and the ReAquire button each cancel the current
''' rip, clear sLastRipCatch, turn frmMain.btnRip yellow and re-enable frmMain.timNewVid. Yes also
''' copies the chosen name into saveAsName and frmStreamer.saveas1, then closes the form. No cancels
''' the rip and shows fTip with recording instructions. Closing the form re-enables
''' frmMain.pnlVideoStream.
''' </summary>
Public Class frmNewVid
    Private Sub frmNewVid_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        frmMain.pnlVideoStream.Enabled = True
    End Sub

    Private Sub frmNewVid_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Close does not leave this handler, so the hidden-form reset below still runs after it.
        If InStr(frmStreamer.brwFlv.ToString, "vube.com") > 0 Or InStr(frmStreamer.brwFlv.ToString, "vube.com") > 0 Then
            Me.Close()
        End If
        ' The form stays invisible at the top-left until its opacity is raised from elsewhere.
        Me.Opacity = 0
        Me.Top = 0
        Me.Left = 0
        CancelRip()
        sLastRipCatch = ""
        frmMain.btnRip.ForeColor = Color.Yellow
        frmMain.timNewVid.Enabled = True
    End Sub

    Private Sub btnYes_Click(sender As System.Object, e As System.EventArgs) Handles btnYes.Click
        On Error Resume Next
        saveAsName = NewVidSaveAs.Text
        frmStreamer.saveas1.Text = saveAsName
        CancelRip()
        sLastRipCatch = ""

        frmMain.btnRip.ForeColor = Color.Yellow
        frmMain.timNewVid.Enabled = True
        eval("NewVid Record YES Clicked")

        My.Computer.Audio.Play(DataPath() & "/SupportFiles/YES.wav")

        Me.Close()
    End Sub

    Private Sub btnNo_Click(sender As System.Object, e As System.EventArgs) Handles btnNo.Click
        On Error Resume Next
        CancelRip()
        eval("NewVid Record NO Clicked")
        My.Computer.Audio.Play(DataPath() & "/SupportFiles/NO.wav")
        fTip.Show()
        fTip.Msg.Text = "MICROSOFT IS CURRENTLY SAVING THIS VIDEO DATA TEMPORARILY. If you decide to record this video use the OPTIONS-> Re-Start Recording as necessary to record the Video Stream AFTER the Video Starts BUT BEFORE THE STREAM ENDS."
        Me.Close()
    End Sub

    Private Sub btnReAquire_Click(sender As System.Object, e As System.EventArgs) Handles btnReAquire.Click
        ' Hides the prompt again and repeats the reset done on load.
        Me.Opacity = 0
        CancelRip()
        sLastRipCatch = ""
        frmMain.btnRip.ForeColor = Color.Yellow
        frmMain.timNewVid.Enabled = True
    End Sub

    Private Sub GetVidTitle_Click(sender As System.Object, e As System.EventArgs) Handles GetVidTitle.Click
        GetVidPageTitle()
    End Sub
    Public Sub GetVidPageTitle()
        NewVidSaveAs.Text = frmStreamer.GetPageTitle
        ' Upper-casing both sides makes each removal ignore case, and the saved name ends up in
        ' capitals. For example, "My Clip.mp4 - Google Drive" becomes "MY CLIP".
        NewVidSaveAs.Text = Replace(UCase(NewVidSaveAs.Text), UCase(".mp4"), "")
        NewVidSaveAs.Text = Replace(UCase(NewVidSaveAs.Text), UCase(".flv"), "")
        NewVidSaveAs.Text = Replace(UCase(NewVidSaveAs.Text), UCase(".mp3"), "")
        NewVidSaveAs.Text = Replace(UCase(NewVidSaveAs.Text), UCase(".swf"), "")
        NewVidSaveAs.Text = Replace(UCase(NewVidSaveAs.Text), UCase(" - Google Drive"), "")
    End Sub
End Class
