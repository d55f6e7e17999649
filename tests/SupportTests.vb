Imports braneDor.ModMain

Public Class SupportTests
    ' The shipped SupportFiles (dc.exe, the player's pages) as CopyToRoaming puts them in DataPath().
    Private Shared Sub SupportFilesInDataPath()
        ' Overwrites existing files (True), so each test starts from the shipped copies even after
        ' another test moved or changed one.
        My.Computer.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "braneDor Utilities/SupportFiles"), DataPath() & "\SupportFiles", True)
    End Sub

    <Fact>
    Public Sub ThePlayerPlaysAnOpenedClipThroughPlaylistXml()
        SupportFilesInDataPath()
        ' The "&" in the name makes the test check that playlist.xml escapes it as "&amp;".
        Dim clip = Path.Combine(Path.GetTempPath(), "R&B clip " & Guid.NewGuid().ToString("N") & ".mp4")
        File.WriteAllBytes(clip, New Byte(99) {})
        Dim player = Forms.frmPlayer
        Using d As New Dialogs(DialogResult.OK)
            d.Choose = Sub(f)
                           ' Mono's file dialog: the file name box follows the file type box; Open reads it.
                           Dialogs.Controls(f).Where(Function(c) c.GetType() Is GetType(ComboBox)).Last().Text = clip
                           Dialogs.Controls(f).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                       End Sub
            player.btnOpenVideo.PerformClick()
        End Using
        ' The player's caption becomes the opened file's name.
        Assert.Equal(Path.GetFileName(clip), player.Text)
        Dim playlist = File.ReadAllText(DataPath() & "/SupportFiles/playlist.xml")
        Assert.Contains("<location>" & clip.Replace("&", "&amp;") & "</location>", playlist)
        Assert.True(File.Exists(DataPath() & "/SupportFiles/flvplayer.html"))
        player.Close()
        File.Delete(clip)
    End Sub

    <Fact>
    Public Sub FullScreenAndBackRunDcExe()
        SupportFilesInDataPath()
        Dim main = Forms.frmMain
        Using d As New Dialogs(DialogResult.OK)
            ' MAXSCREEN and NORMSCREEN enable each other, and bMAXEDSCREEN follows the current
            ' mode.
            main.MAXSCREEN.PerformClick()
            Assert.True(bMAXEDSCREEN)
            Assert.True(main.NORMSCREEN.Enabled)
            main.NORMSCREEN.PerformClick()
            Assert.False(bMAXEDSCREEN)
            Assert.True(main.MAXSCREEN.Enabled)
            Assert.DoesNotContain(d.Texts, Function(t) t.StartsWith("An Error Occurred"))

            ' Without dc.exe the switch fails and says so.
            Dim dc = DataPath() & "/SupportFiles/dc.exe"
            ' dc.exe is renamed only for this call, and Finally restores it even if DO_MAXSCREEN
            ' throws.
            File.Move(dc, dc & ".away")
            Try
                DO_MAXSCREEN()
            Finally
                File.Move(dc & ".away", dc)
            End Try
            ' When dc.exe is missing the flag stays False and the error message is shown.
            Assert.False(bMAXEDSCREEN)
            Assert.Contains("An Error Occurred. Setting MAXSCREEN could not be performed.", d.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub SelectBackgroundMusicListsThePagesInBackGround()
        ' A GUID in the name keeps the page apart from any page already in BackGround.
        Dim page = DataPath() & "/BackGround/Song " & Guid.NewGuid().ToString("N") & ".htm"
        Directory.CreateDirectory(DataPath() & "/BackGround")
        File.WriteAllText(page, "<html></html>")
        Dim listed As Boolean
        Using d As New Dialogs(DialogResult.OK)
            d.Choose = Sub(f)
                           Dim view = Dialogs.Controls(f).OfType(Of ListView)().First()
                           ' The result is stored here and asserted after the dialog closes; Pump
                           ' waits up to 5 for the dialog's ListView to list the page.
                           listed = Dialogs.Pump(5, Function() view.Items.Cast(Of ListViewItem)().Any(Function(i) i.Text = Path.GetFileName(page)))
                           Dialogs.Controls(f).Where(Function(c) c.GetType() Is GetType(ComboBox)).Last().Text = Path.GetFileName(page)
                           Dialogs.Controls(f).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                       End Sub
            Forms.frmMain.SelectBackgroundMusic.PerformClick()
        End Using
        Assert.True(listed)
        ' Choosing the page logs the music being turned on together with the page's file name.
        Assert.Contains("TURNED ON BACKGROUND MUSIC: ", sRunLog)
        Assert.Contains(Path.GetFileName(page), sRunLog)
        File.Delete(page)
    End Sub
End Class
