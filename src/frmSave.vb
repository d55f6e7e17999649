''' <summary>
''' Copies the cached file of the first captured video into the default storage folder, under a name
''' taken from the streamer form. The copy runs on a background worker, and the result is shown in
''' the tip form, played as a sound and logged through eval. SaveVideo checks its inputs, stores the
''' source and target paths in the shared fields sCOPY_FROM and sCOPY_TO, hides this form and starts
''' BGWSaveVideo. The completion handler then checks the target, reports, hides the streamer's
''' status controls and closes the form. Cancel calls CancelRip and closes the form instead.
''' </summary>
Public Class frmSave


    Private Sub frmSave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form 80 pixels above the bottom edge of the primary screen.
        Top = Screen.PrimaryScreen.Bounds.Height() - 80
        If fTip.Visible = True Then fTip.Hide()
    End Sub
    Public Sub SaveVideo()
        Try

            If frmMain.lvwCapture.Items.Count > 0 Then

                ' The source is the path in the seventh column of the first capture row, and
                ' nothing is saved unless that file exists on disk.
                If My.Computer.FileSystem.FileExists(frmMain.lvwCapture.Items(0).SubItems(6).Text) = True Then
                    Try
                        Dim TheFile As String = frmMain.lvwCapture.Items(0).SubItems(6).Text
                        My.Application.DoEvents()

                        Dim strSave As String

                        ' The target name comes only from the streamer form, so a hidden streamer
                        ' ends the save with an error tone before any path is set.
                        If frmStreamer.Visible = True Then
                            strSave = FilteredName(frmStreamer.saveas1.Text)
                        Else
                            eval("ERROR saving file: frmStreamer closed")
                            fTip.Msg.Text = "ERROR saving file "
                            fTip.Show()
                            My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "NO.wav")
                            Exit Sub
                        End If
                        ' The extension is appended only when sExt appears nowhere in the name,
                        ' compared case-insensitively. If sExt were ".mp4", "clip" would become
                        ' "clip.mp4", while "clip.MP4" would stay as it is.
                        If InStr(UCase(strSave), UCase(sExt)) = 0 Then strSave = strSave & sExt
                        ' These shared fields are the worker's only input, so they must be set
                        ' before RunWorkerAsync.
                        sCOPY_FROM = TheFile
                        sCOPY_TO = DefaultStorage & "\" & strSave

                        ' An existing target is deleted first because CopyFile without the
                        ' overwrite flag throws when the destination already exists.
                        If My.Computer.FileSystem.FileExists(sCOPY_TO) = True Then Kill(sCOPY_TO)

                        Me.Hide()

                        My.Application.DoEvents()
                        BGWSaveVideo.RunWorkerAsync()

                    Catch
                        eval("ERROR IN CODE SAVING VIDEO: " & Err.Description)
                        Err.Clear()
                        Exit Sub
                    End Try ''save file
                Else
                    eval("ERROR saving file: lvwcapture contained no items")
                    fTip.Msg.Text = "ERROR saving file "
                    fTip.Show()
                    My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "NO.wav")
                End If
            Else
                eval("ERROR saving file: cache file to copy missing")
                fTip.Msg.Text = "ERROR saving file"
                fTip.Show()
                My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "NO.wav")
            End If
        Catch
            Try
                eval("ERROR saving file: " & Err.Description)
                fTip.Msg.Text = "ERROR saving file"
                fTip.Show()
                My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "NO.wav")
            Catch
                Err.Clear()
            End Try
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' On Error Resume Next lets the form close and the cancel be logged even if CancelRip
        ' fails.
        On Error Resume Next
        Call CancelRip()
        Close()
        eval("File Save Canceled on countdown to save")
    End Sub

    Private Sub BGWSaveVideo_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BGWSaveVideo.DoWork

        ' Any exception thrown here is not raised to the caller; it arrives as e.Error in
        ' RunWorkerCompleted.
        My.Computer.FileSystem.CopyFile(sCOPY_FROM, sCOPY_TO)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the copy ends, and checks separately that the target file now
    ''' exists.
    ''' </summary>
    Private Sub BGWSaveVideo_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BGWSaveVideo.RunWorkerCompleted
        On Error Resume Next
        If e.Error Is Nothing Then
            If My.Computer.FileSystem.FileExists(sCOPY_TO) = True Then

                fTip.Msg.Text = "VIDEO SAVED TO --> '" & sCOPY_TO & "' SUCCESSFULLY!"
                fTip.Show()
                My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "YES.wav")
                eval("VIDEO SAVED TO --> '" & sCOPY_TO & "' SUCCESSFULLY!")
            Else
                fTip.Msg.Text = "ERROR SAVING FILE TO: " & sCOPY_TO
                fTip.Show()
                eval("FILE NOT FOUND AFTER SAVE: " & sCOPY_TO)
                My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "NO.wav")
            End If
        Else
            fTip.Msg.Text = "ERROR SAVING FILE: " & sCOPY_TO
            fTip.Show()
            eval("DOWOWORK ERROR RETURNED: " & e.Error.ToString())
            eval("ERROR SAVING FILE: " & sCOPY_TO)
            My.Computer.Audio.Play(DataPath() & "\SupportFiles\" & "NO.wav")
        End If
        If frmStreamer.Visible = True Then
            frmStreamer.lblRecStatus.Visible = False
            frmStreamer.saveas1.Visible = False
        End If
        Me.Close()
    End Sub

End Class
