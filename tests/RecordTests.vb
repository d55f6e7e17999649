Imports System.Reflection
Imports braneDor.ModMain
Imports braneDor.ModRipper

''' <summary>
''' Recording from the browser cache, started from the streamer's record status: frmNewVid,
''' frmMain.timNewVid's search (LoadRecentTemp), frmMain.timRefresh's countdown (updateRip) and
''' frmSave.SaveVideo. The cache (sTIF) is a folder the test fills. Mono keeps no lock on an open
''' file, so ClearFLV would delete a cache file named like a video; the test's cache lies under a
''' folder named "videoplayback" and holds a file without extension, which GetFLV takes for a
''' YouTube FLV stream (its rules match the whole path) and ClearFLV leaves.
''' </summary>
Public Class RecordTests
    Implements IDisposable
    Private ReadOnly cacheFile As String
    Private ReadOnly oldTIF As String = sTIF, oldStorage As String = DefaultStorage, oldStartUp As Boolean = bStartUp

    Public Sub New()
        sTIF = Path.Combine(Path.GetTempPath(), "videoplayback-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(sTIF & "/AB12CD34")
        cacheFile = sTIF & "/AB12CD34/stream"
        DefaultStorage = sTIF & "-storage"
        Directory.CreateDirectory(DefaultStorage)
        bStartUp = False
    End Sub

    Private Shared Sub Tick(ByVal t As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
    End Sub

    ''' <summary>The user opens the record status and clicks Start Recording.</summary>
    Private Sub StartRecording()
        Forms.frmStreamer.Show()
        Forms.frmStreamer.lblRecStatus.PerformClick()
        Assert.True(Forms.frmStreamer.btnStartRecording.Available)
        Forms.frmStreamer.btnStartRecording.PerformClick()
        Assert.Equal(Color.Yellow, Forms.frmMain.btnRip.ForeColor)
        Assert.True(Forms.frmMain.timNewVid.Enabled)
    End Sub

    ''' <summary>The search finds the stream, frmNewVid asks for a name, Yes records it.</summary>
    Private Sub FindStream(ByVal name As String)
        File.WriteAllBytes(cacheFile, New Byte(599999) {})
        StartRecording()
        Tick(Forms.frmMain.timNewVid)
        Assert.Equal(1.0, Forms.frmNewVid.Opacity)
        Assert.Equal(".FLV Active Video Stream was Detected", Forms.frmNewVid.lblAction.Text)
        Forms.frmNewVid.NewVidSaveAs.Text = name
        Forms.frmNewVid.btnYes.PerformClick()
        ' The hand-off's CancelRip deleted the cache file, which IE would hold locked while it
        ' streams; here the stream is written again.
        File.WriteAllBytes(cacheFile, New Byte(599999) {})
        Tick(Forms.frmMain.timNewVid)
        Assert.Equal(Color.Crimson, Forms.frmMain.btnRip.ForeColor)
        Assert.Equal(cacheFile.Replace("/AB12CD34/", "\AB12CD34\"), Forms.frmMain.lvwCapture.Items(0).SubItems(6).Text)
        Assert.False(Forms.frmMain.timNewVid.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frmMain.timRefresh.Enabled = False
        Forms.frmStreamer.Close()
        Forms.fTip.Close()
        Directory.Delete(sTIF, True)
        Directory.Delete(DefaultStorage, True)
        sTIF = oldTIF
        DefaultStorage = oldStorage
        bStartUp = oldStartUp
    End Sub

    <Fact>
    Public Sub AStreamFoundInTheCacheIsSavedIntoDefaultStorageUnderTheStreamersName()
        FindStream("My Clip")
        ' The stream stops growing: the countdown runs out and frmSave copies the cache file.
        Dim saved = DefaultStorage & "/My Clip.FLV"
        Dim deadline = Now.AddSeconds(20)
        While Not File.Exists(saved) And Now < deadline
            Tick(Forms.frmMain.timRefresh)
        End While
        While Not sRunLog.Contains("VIDEO SAVED TO --> '" & DefaultStorage & "\My Clip.FLV'") And Now < deadline
            Application.DoEvents()
        End While
        Assert.Equal(600000, New FileInfo(saved).Length)
        Assert.Equal(Color.Lime, Forms.frmMain.btnRip.ForeColor)
    End Sub

    <Fact>
    Public Sub CancellingARecordingClearsTheRowDeletesTheCacheFileAndTurnsTheButtonLime()
        FindStream("Cancelled")
        Using d As New Dialogs(DialogResult.Yes)
            Forms.frmStreamer.lblRecStatus.PerformClick()
            Assert.Contains(d.Texts, Function(t) t.StartsWith("WARNING: This action WILL CANCEL YOUR RECORDING"))
        End Using
        Assert.Equal(0, Forms.frmMain.lvwCapture.Items.Count)
        Assert.False(File.Exists(cacheFile))
        Assert.Equal(Color.Lime, Forms.frmMain.btnRip.ForeColor)
    End Sub

    <Fact>
    Public Sub AStreamListedAfterAFolderIsFoundToo()
        ' Dir lists the cache folder in the file system's order: folders are added until one
        ' comes before the stream.
        File.WriteAllBytes(cacheFile, New Byte(599999) {})
        Dim n = 0
        Do
            Directory.CreateDirectory(sTIF & "/AB12CD34/folder" & n)
            n += 1
        Loop Until Directory.Exists(sTIF & "/AB12CD34/" & Dir(sTIF & "\AB12CD34\", FileAttribute.Directory))
        FindStream("Behind A Folder")
    End Sub

    <Fact>
    Public Sub CancelRecordingInTheOptionsMenuStopsTheSearch()
        File.WriteAllBytes(cacheFile, New Byte(999) {})
        StartRecording()
        Forms.frmStreamer.CANCEL_RECORDING.PerformClick()
        Assert.Equal(Color.Lime, Forms.frmMain.btnRip.ForeColor)
        Assert.False(Forms.frmMain.timNewVid.Enabled)
    End Sub

    <Fact>
    Public Sub AfterFourTriesWithoutAStreamTheStreamerSaysStreamNotFound()
        ' Smaller than the 500,000 bytes a YouTube FLV stream must exceed.
        File.WriteAllBytes(cacheFile, New Byte(999) {})
        StartRecording()
        For i = 1 To 3
            Tick(Forms.frmMain.timNewVid)
            Assert.StartsWith("LOOKING FOR RECORDABLE STREAM: Re-Start Recording if necessary - " & i, Forms.frmStreamer.lblRecStatus.Text)
            Assert.True(Forms.frmMain.timNewVid.Enabled)
        Next
        Tick(Forms.frmMain.timNewVid)
        Assert.StartsWith("STREAM NOT FOUND", Forms.frmStreamer.lblRecStatus.Text)
        Assert.Equal(Color.Lime, Forms.frmMain.btnRip.ForeColor)
        Assert.False(Forms.frmMain.timNewVid.Enabled)
        Assert.Equal(0, Forms.frmMain.lvwCapture.Items.Count)
    End Sub
End Class
