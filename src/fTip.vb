''' <summary>
''' Shows a message strip along the bottom of the primary screen that closes after its timer counts
''' past 60 ticks, or at once when the message or button is clicked. Entering or hovering over the
''' message stops the timer and leaving restarts it. Changing the message text sets the counter
''' fTipCnt to zero, restarting the countdown.
''' </summary>
Public Class fTip

    Private Sub fTip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        timSecond.Enabled = True

        ' A 30-pixel margin on each side (width minus 60, left at 30), with the bottom 20 pixels
        ' above the screen's edge.
        Me.Width = Screen.PrimaryScreen.Bounds.Width - 60
        Me.Opacity = 1
        Me.Left = 30
        Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height - 20
    End Sub

    Private Sub Msg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msg.MouseHover
        Me.Opacity = 1
        timSecond.Enabled = False
    End Sub

    Private Sub Msg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msg.MouseEnter
        Me.Opacity = 1
        timSecond.Enabled = False
    End Sub
    Private Sub Msg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msg.MouseLeave
        timSecond.Enabled = True

    End Sub

    Private Sub fTip_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        On Error Resume Next
        Me.Refresh()
        My.Application.DoEvents()
    End Sub

    Private Sub timSecond_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSecond.Tick
        On Error Resume Next
        fTipCnt = fTipCnt + 1
        ' Such a message skips the countdown label and closes on the first tick after a reset,
        ' because the counter has just gone from 0 to 1.
        If InStr(Msg.Text, "POPUP STOPPED") > 0 Then
            btnHelp.Text = ""
            If fTipCnt > 0 Then Me.Close()
            Exit Sub
        End If
        btnHelp.Text = "Tip Closes in " & (60 - fTipCnt).ToString & " (Hover Mouse over message to Pause)"
        ' The label reads 0 at tick 60, and the form closes on tick 61 after briefly showing -1.
        If fTipCnt > 60 Then
            Me.Close()
        End If
    End Sub

    Private Sub Msg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msg.Click
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Me.Close()
    End Sub

    Private Sub Msg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msg.TextChanged
        fTipCnt = 0

    End Sub


End Class
