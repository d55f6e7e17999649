Imports System.Net
Imports braneDor.ModMain
Imports braneDor.ModRipper

''' <summary>
''' frmDownloader, opened by the test behind the trial gate, downloads RTmp4DownloadLink from a
''' small file that the test serves on a free loopback port.
''' </summary>
Public Class DownloadTests

    Private Shared Function FreePort() As Integer
        Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Opens the downloader and waits until it has closed itself.</summary>
    Private Function Download() As frmDownloader
        Download = Forms.frmDownloader
        Download.Show()
        Dim deadline = Now.AddSeconds(20)
        While Application.OpenForms.OfType(Of frmDownloader)().Any() And Now < deadline
            Application.DoEvents()
        End While
        Assert.False(Application.OpenForms.OfType(Of frmDownloader)().Any())
    End Function

    <Fact>
    Public Sub TheLinkIsDownloadedIntoDefaultStorageAndAFailedDownloadLeavesNoFile()
        Dim body(99999) As Byte
        Call New Random(7).NextBytes(body)
        Dim port = FreePort()
        Dim prefix = "http://127.0.0.1:" & port & "/"
        Dim server As New HttpListener()
        server.Prefixes.Add(prefix)
        server.Start()
        Dim serving = Threading.Tasks.Task.Run(
            Sub()
                Try
                    While True
                        Dim c = server.GetContext()
                        If c.Request.Url.AbsolutePath = "/clip.mp4" Then
                            c.Response.ContentLength64 = body.Length
                            c.Response.OutputStream.Write(body, 0, body.Length)
                        Else
                            c.Response.StatusCode = 404
                        End If
                        c.Response.Close()
                    End While
                Catch
                End Try
            End Sub)
        Dim oldStorage = DefaultStorage
        DefaultStorage = Path.Combine(Path.GetTempPath(), "storage-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DefaultStorage)
        saveAsName = " Red Clip "
        Try
            Using d As New Dialogs()
                RTmp4DownloadLink = prefix & "clip.mp4"
                Download()
                Assert.Contains("DOWNLOAD Red Clip.MP4 - COMPLETED SUCCESSFULLY", d.Texts)
                Assert.Equal(body, File.ReadAllBytes(DefaultStorage & "/Red Clip.MP4"))

                RTmp4DownloadLink = prefix & "gone.mp4"
                Download()
                Assert.Contains("The Download Red Clip.MP4 was cancelled by you or an error occurred downloading the video.", d.Texts)
                Assert.False(File.Exists(DefaultStorage & "/Red Clip.MP4"))
            End Using
        Finally
            server.Close()
            RTmp4DownloadLink = "NOT FOUND"
            Directory.Delete(DefaultStorage, True)
            DefaultStorage = oldStorage
        End Try
    End Sub
End Class
