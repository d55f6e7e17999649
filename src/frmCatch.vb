''' <summary>
''' A small corner window takes a video link, either typed into the combo box or dragged onto the
''' tool strip, and sends it to the main form's browser. Playing a link reveals the Play Later
''' button. That button swaps the URL controls for a name box and a Save button. Saving hands the
''' name and URL to the main form, then NewCatch restores the URL controls. The window docks at the
''' bottom-right of the primary screen, and a timer pulls it back if it sinks too low.
''' </summary>
Public Class frmCatch

    Private Sub TS_Catch_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) _
     Handles TS_Catch.DragDrop

        On Error Resume Next

        If e.Data.GetDataPresent(DataFormats.Text) Then

            Dim sLink As String
            sLink = e.Data.GetData(DataFormats.StringFormat).ToString

            If sLink.Contains(vbLf) Then sLink = sLink.Substring(0,
             sLink.IndexOf(vbLf))

            cmbUrl.Text = sLink

            Beep()

            Beep()

            PlayTheLink()

        End If

    End Sub

    Private Sub Decide()

        PlayLater.Visible = True

    End Sub

    Private Sub NewCatch()
        cmbUrl.Visible = True
        GO.Visible = True
        PlayLater.Visible = False
        CANCEL_LINK.Visible = False
        cmbSave.Visible = False
        SAVE.Visible = False
        VIDTITLE.Visible = False
    End Sub

    Private Sub TS_Catch_DragEnter(ByVal sender As Object, ByVal e _
         As System.Windows.Forms.DragEventArgs) _
         Handles TS_Catch.DragEnter

        On Error Resume Next

        If e.Data.GetDataPresent(DataFormats.Text) Or e.Data.GetDataPresent("UniformResourceLocator") Then
            ' Display the link cursor.
            e.Effect = DragDropEffects.Link
        Else
            ' Display the unavailable cursor.
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub TS_Catch_DragOver(ByVal sender As Object, ByVal e _
        As System.Windows.Forms.DragEventArgs) _
        Handles TS_Catch.DragOver

        On Error Resume Next
        ' Link is set on every move, whatever DragEnter chose.
        e.Effect = DragDropEffects.Link

    End Sub

    Private Sub frmCatch_Load(ByVal sender As System.Object, ByVal e _
            As System.EventArgs) _
            Handles MyBase.Load

        On Error Resume Next

        TS_Catch.Renderer = New CustomProfessionalRenderer

        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width
        ' With a 1080-pixel screen and a 200-pixel form, Top is 1080 - 200 - 125 = 755.
        Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height - 125

    End Sub

    Private Sub cmbUrl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbUrl.KeyPress

    End Sub

    Private Sub GO_Click(sender As Object, e As EventArgs) Handles GO.Click
        PlayTheLink()
    End Sub

    Private Sub PlayTheLink()
        On Error Resume Next
        CancelRip()

        eval("CAM Played " & cmbUrl.Text)
        frmMain.WindowState = FormWindowState.Normal
        frmMain.Activate()
        theBrowser = frmMain.brwMain
        ' The flag stays True only while Navigate, the one-second pause and the follow-up check
        ' run, and is cleared at the end.
        bUserSiteEntered = True
        frmMain.brwMain.Navigate(cmbUrl.Text)
        ModMain.Pause(1000)
        Decide()

        ' The URL test is case-insensitive through UCase, so links containing youtube.com or
        ' youtu.be never reach ShowSelectedVideo.
        If frmMain.BACKTOSUPPORT.Visible And InStr(UCase(cmbUrl.Text), "YOUTUBE.COM") = 0 And InStr(UCase(cmbUrl.Text), UCase("youtu.be")) = 0 Then

            frmMain.ShowSelectedVideo()

        End If

        bUserSiteEntered = False

    End Sub

    Private Sub PlayLater_Click(sender As Object, e As EventArgs) Handles PlayLater.Click

        cmbUrl.Visible = False
        GO.Visible = False
        PlayLater.Visible = False
        CANCEL_LINK.Visible = True
        cmbSave.Visible = True
        VIDTITLE.Visible = True
        SAVE.Visible = True

    End Sub

    Private Sub CANCEL_LINK_Click(sender As Object, e As EventArgs) Handles CANCEL_LINK.Click
        NewCatch()

    End Sub

    Private Sub SAVE_Click(sender As Object, e As EventArgs) Handles SAVE.Click

        On Error Resume Next
        frmMain.AddCatchAMovie(cmbSave.Text, cmbUrl.Text)
        My.Computer.Audio.Play(DataPath() & "/SupportFiles/YES.wav")

        eval("CAM LINK SAVED: " & cmbUrl.Text)
        NewCatch()


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' With the same example, once Top passes 1080 - 200 + 100 = 980, the form snaps back to
        ' 780.
        If Me.Top > Screen.PrimaryScreen.Bounds.Height - Me.Height + 100 Then
            Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width
            Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height - 100
        End If
    End Sub


    Private Sub cmbUrl_Click(sender As Object, e As EventArgs) Handles cmbUrl.Click
    End Sub

    Private Sub cmbUrl_MouseEnter(sender As Object, e As EventArgs) Handles cmbUrl.MouseEnter
        ' Focusing on hover lets the user type or paste without clicking first.
        cmbUrl.Focus()
    End Sub
End Class
