Imports braneDor.ModMain

''' <summary>
''' The streamer window's own controls (frmStreamer), opened by the test behind the trial gate.
''' </summary>
Public Class StreamerTests
    Private ReadOnly F As braneDor.My.MyProject.MyForms = braneDor.My.MyProject.Forms

    <Fact>
    Public Sub ToolbarsCollapseAndExpandTheScrollbarTogglesAndShowMainRestoresTheMainWindow()
        F.frmStreamer.Show()
        F.frmStreamer.STREAMER_CONTROL.PerformClick()
        Assert.Equal(38, F.frmStreamer.pnlTop.Width)
        Assert.False(F.frmStreamer.MoviePlayerToolbar.Visible Or F.frmStreamer.btnSHOW_MAIN.Available)
        F.frmStreamer.STREAMER_CONTROL.PerformClick()
        Assert.Equal(950, F.frmStreamer.pnlTop.Width)
        Assert.True(F.frmStreamer.MoviePlayerToolbar.Visible And F.frmStreamer.btnSHOW_MAIN.Available)

        F.frmStreamer.SHOW_SCROLLBAR.PerformClick()
        Assert.True(F.frmStreamer.brw_ScrollBar.Visible)
        F.frmStreamer.SHOW_SCROLLBAR.PerformClick()
        Assert.False(F.frmStreamer.brw_ScrollBar.Visible)

        F.frmStreamer.btnRecordingHelp.PerformClick()
        Assert.True(F.frmHelp.Visible)
        Assert.StartsWith("THE RECORDING PROCESS:", F.frmHelp.HelpTxt.Text)
        F.frmHelp.Close()

        F.frmMain.WindowState = FormWindowState.Minimized
        F.frmStreamer.btnSHOW_MAIN.PerformClick()
        Dim deadline = Now.AddSeconds(5)
        While F.frmStreamer.WindowState <> FormWindowState.Minimized And Now < deadline
            Application.DoEvents()
        End While
        Assert.Equal(FormWindowState.Minimized, F.frmStreamer.WindowState)
        Assert.Equal(FormWindowState.Normal, F.frmMain.WindowState)
        F.frmStreamer.Close()
    End Sub

    <Fact>
    Public Sub OptionsChangesTheStorageFolder()
        Dim oldStorage = DefaultStorage, oldSetting = GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
        Dim chosen = Path.Combine(Path.GetTempPath(), "storage-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(chosen)
        Desktop = chosen
        F.frmStreamer.Show()
        Using d As New Dialogs()
            F.frmStreamer.btnBrowseForDefaultStorage.PerformClick()
            Assert.Contains("Your downloaded or recorded media will be stored at : " & chosen & "\braneDor Movies", d.Texts)
        End Using
        Assert.Equal(chosen & "\braneDor Movies", DefaultStorage)
        Assert.True(Directory.Exists(chosen & "/braneDor Movies/CONVERTED_MEDIA"))
        F.frmStreamer.Close()
        DefaultStorage = oldStorage
        SaveSetting("braneDor", "DefaultStorage", "value", oldSetting)
        Directory.Delete(chosen, True)
    End Sub
End Class
