''' <summary>
''' Opens a Google Drive video either as a download from sGoogleDriveDL or as a stream from the link
''' held in btnStream.Tag. Each handler first calls killProc on "ddmservice" if bProcIsRunning
''' reports it, then reports a failed launch through MsgBox and eval, and closes the form.
''' </summary>
Public Class frmGoogleDrive
    Private Sub dlButton_Click(sender As Object, e As EventArgs) Handles dlButton.Click
        On Error Resume Next

        If bProcIsRunning("ddmservice") Then
            killProc("ddmservice")
        End If

        ' Clearing Err here means an error from the process check is not taken for a launch
        ' failure.
        Err.Clear()
        System.Diagnostics.Process.Start(sGoogleDriveDL)
        If Err.Number > 0 Then
            MsgBox("Error opening your default browser")
            eval("Error opening browser for google chrome video")
            Err.Clear()
        End If
        Me.Close()
    End Sub

    Private Sub btnStream_Click(sender As Object, e As EventArgs) Handles btnStream.Click
        On Error Resume Next

        If bProcIsRunning("ddmservice") Then
            killProc("ddmservice")
        End If

        Err.Clear()

        ' If chrome.exe cannot be started, the link is opened again with its default handler.
        System.Diagnostics.Process.Start("chrome.exe", btnStream.Tag.ToString)
        If Err.Number > 0 Then
            Err.Clear()
            System.Diagnostics.Process.Start(btnStream.Tag.ToString)
        End If
        ' Err is set here only if both launch attempts failed.
        If Err.Number > 0 Then
            MsgBox("Error opening your default browser")
            eval("Error opening browser for google chrome video")
            Err.Clear()
        End If


        Me.Close()

        ' The tip appears after this form closes, and Opacity is set to 1.0 so it is fully
        ' visible.
        fTip.Show()
        fTip.Msg.Text = "IF THE GOOGLE DRIVE VIDEO DOES NOT STREAM PROPERLY, COPY THE LINK IN THE BROWSER ADDRESS WINDOW TO A DIFFERENT BROWSER AND TRY IT.  YOU MAY HAVE TO SET QUALITY TO 360P TO REDUCE LAG AND JITTER."
        fTip.Opacity = 1.0
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
