''' <summary>
''' Plays a local media file chosen by the user in the brwFlv browser control. Opening first loads a
''' stopped page, then sends .MP3 files to the shell's Open With dialog and passes everything else
''' to PlayMovie. PlayMovie loads .SWF files directly. For other files it writes a one-track
''' playlist that flvplayer.html loads. lastFolder keeps the last used folder between opens.
''' </summary>
Public Class frmPlayer
    Dim lastFolder As String = DefaultStorage


    Private Sub btnOpenVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenVideo.Click
        Try
            ' Loading the stopped page halts any video still playing before the dialog opens.
            brwFlv.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
            My.Application.DoEvents()
            brwFlv.Refresh()
            My.Application.DoEvents()

            OpenMedia.FileName = ""
            OpenMedia.InitialDirectory = lastFolder
            OpenMedia.Filter = "(*.MP4;*.FLV;*.SWF;*.MP3)|*.MP4;*.FLV;*.SWF;*.MP3|(*.JPG;*.GIF;*.PNG)|*.JPG;*.GIF;*.PNG"
            If OpenMedia.ShowDialog() = Windows.Forms.DialogResult.OK And OpenMedia.FileName <> "" Then
                ' Opening and closing the file sends an unreadable file to the Catch before
                ' anything plays.
                OpenMedia.OpenFile().Close()
                Me.Text = IO.Path.GetFileName(OpenMedia.FileName)
                ' Reads the last four characters, uppercased. For "C:\a.mp3" (length 8) it starts
                ' at position 5, giving ".MP3".
                If Mid(UCase(OpenMedia.FileName), Len(OpenMedia.FileName) - 3, 4) = ".MP3" Then
                    Process.Start("rundll32.exe", "shell32.dll, OpenAs_RunDLL " & OpenMedia.FileName)
                Else
                    PlayMovie(OpenMedia.FileName)
                End If
                lastFolder = IO.Path.GetDirectoryName(OpenMedia.FileName)
            End If
        Catch
            MsgBox("Please close the player, re-start it, and then try opening your file again." & vbNewLine & vbNewLine & "Error opening file: " & OpenMedia.FileName, vbCritical, "Video Player")
            eval("Error: " & Err.Description & ":  in btnOpenVideo - opening file: " & OpenMedia.FileName)
        End Try
    End Sub
    Sub PlayMovie(ByVal strFile As String)
        Try
            'Dont Play .SWF's in JW
            If InStr(UCase(strFile), ".SWF") > 0 Then
                brwFlv.Navigate(strFile)
            Else
                Dim sPlayListFile As String = DataPath() & "\SupportFiles\playlist.xml"
                Dim fWriter As IO.StreamWriter


                ' The playlist is overwritten on every play. Escape turns characters such as & in
                ' the path into XML entities so the file stays well-formed.
                fWriter = New IO.StreamWriter(sPlayListFile)
                fWriter.WriteLine("<?xml version='1.0' encoding='utf-8'?><playlist version='1' xmlns='http://xspf.org/ns/0/'><trackList><track><title>")
                fWriter.WriteLine("Video</title><location>" & System.Security.SecurityElement.Escape(strFile) & "</location></track></trackList></playlist>")
                ' Disposing flushes and closes the file before the page that reads it loads.
                fWriter.Dispose()

                brwFlv.Navigate(DataPath() & "\SupportFiles\flvplayer.html")
                My.Application.DoEvents()
                brwFlv.Refresh()
                My.Application.DoEvents()

            End If
            eval("Movie: " & strFile & " was Played")
        Catch
            MsgBox("The video could not be played: " & strFile, vbCritical, "Video Player")
            eval("ERROR PLAYING MOVIE: " & strFile)
            Err.Clear()
        End Try
    End Sub


    Private Sub btnRestartVideo_Click(sender As Object, e As EventArgs) Handles btnRestartVideo.Click
        ' Reloading the current page starts the player over.
        brwFlv.Refresh()
    End Sub


    Private Sub frmPlayer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        With frmMain
            .WindowState = FormWindowState.Normal
        End With
    End Sub

    Private Sub frmPlayer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MoviePlayerToolbar.Renderer = New CustomProfessionalRenderer()
    End Sub


End Class
