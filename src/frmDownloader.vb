' Downloads a video to an MP4 file in DefaultStorage and shows its progress. On load it builds the
' file name from saveAsName, deletes any old file with that name and starts an asynchronous
' download from RTmp4DownloadLink on the shared WebClient. Progress events update ProgressBar1.
' The completion handler reports the result through MsgBox and eval, deletes the file on failure
' and closes the form. Closing the form cancels and disposes the client.
Imports System.Net, System.ComponentModel

Public Class frmDownloader
    Dim client As New WebClient
    Dim sFilename As String

    Private Sub frmDownloader_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '
        '  the downloader MUST be disposed or we'll suffer a memory leak
        '
        On Error Resume Next

        client.CancelAsync()
        client.Dispose()
        client = Nothing
    End Sub

    Private Sub frmDownloader_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Trim removes spaces at both ends, so a saveAsName of " clip " becomes "clip.MP4".
        sFilename = Trim(saveAsName) & ".MP4"
        msg.Text = sFilename

        AddHandler client.DownloadProgressChanged, AddressOf ShowDownloadProgress
        AddHandler client.DownloadFileCompleted, AddressOf OnDownloadComplete

        ' Deleting an earlier copy first means the new download never writes over an old file.
        If My.Computer.FileSystem.FileExists(DefaultStorage & "\" & sFilename) Then
            Kill(DefaultStorage & "\" & sFilename)
        End If


        ' Err is not cleared before this call, so a failure in any earlier step of Load also takes
        ' the failure path below.
        client.DownloadFileAsync(New Uri(RTmp4DownloadLink), DefaultStorage & "\" & sFilename)
        ' A download that cannot start ends as a failed one, once the form is up.
        If Err.Number <> 0 Then BeginInvoke(New AsyncCompletedEventHandler(AddressOf OnDownloadComplete), Me, New AsyncCompletedEventArgs(Err.GetException(), False, Nothing))
    End Sub

    Private Sub OnDownloadComplete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        '
        '  the downloader MUST be disposed or we'll suffer a memory leak
        '

        On Error Resume Next

        ' The download counts as a success only when it was neither cancelled nor ended with an
        ' error.
        If e.Cancelled = False AndAlso e.Error Is Nothing Then
            MsgBox("DOWNLOAD " & sFilename & " - COMPLETED SUCCESSFULLY")
            eval("DOWNLOAD " & sFilename & " - COMPLETED SUCCESSFULLY")
        Else
            MsgBox("The Download " & sFilename & " was cancelled by you or an error occurred downloading the video.")
            ' Deleting the partial file means a failed download leaves nothing behind.
            If My.Computer.FileSystem.FileExists(DefaultStorage & "\" & sFilename) Then
                Kill(DefaultStorage & "\" & sFilename)
            End If
            eval("The Download " & sFilename & " was cancelled by you or an error occurred downloading the video.")
        End If

        ' Closing the form runs FormClosing, which releases the client.
        Me.Close()
        Exit Sub

    End Sub

    Private Sub ShowDownloadProgress(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        On Error Resume Next
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

End Class
