Imports braneDor.ModMain

''' <summary>
''' The streamer window's own controls (frmStreamer), opened by the test behind the trial gate.
''' </summary>
Public Class StreamerTests

    <Fact>
    Public Sub ToolbarsCollapseAndExpandTheScrollbarTogglesAndShowMainRestoresTheMainWindow()
        Forms.frmStreamer.Show()
        ' The first click collapses pnlTop to 38 wide and hides the player toolbar and Show Main;
        ' the second click restores 950 and shows both.
        Forms.frmStreamer.STREAMER_CONTROL.PerformClick()
        Assert.Equal(38, Forms.frmStreamer.pnlTop.Width)
        ' With Or, the assertion passes only when both are hidden.
        Assert.False(Forms.frmStreamer.MoviePlayerToolbar.Visible Or Forms.frmStreamer.btnSHOW_MAIN.Available)
        Forms.frmStreamer.STREAMER_CONTROL.PerformClick()
        Assert.Equal(950, Forms.frmStreamer.pnlTop.Width)
        Assert.True(Forms.frmStreamer.MoviePlayerToolbar.Visible And Forms.frmStreamer.btnSHOW_MAIN.Available)

        Forms.frmStreamer.SHOW_SCROLLBAR.PerformClick()
        Assert.True(Forms.frmStreamer.brw_ScrollBar.Visible)
        Forms.frmStreamer.SHOW_SCROLLBAR.PerformClick()
        Assert.False(Forms.frmStreamer.brw_ScrollBar.Visible)

        Forms.frmStreamer.btnRecordingHelp.PerformClick()
        Assert.True(Forms.frmHelp.Visible)
        Assert.StartsWith("THE RECORDING PROCESS:", Forms.frmHelp.HelpTxt.Text)
        Forms.frmHelp.Close()

        Forms.frmMain.WindowState = FormWindowState.Minimized
        ' Show Main sets frmMain back to Normal and minimizes the streamer; the loop pumps
        ' messages for up to five seconds because the streamer's state may change only after
        ' queued messages run.
        Forms.frmStreamer.btnSHOW_MAIN.PerformClick()
        Dim deadline = Now.AddSeconds(5)
        While Forms.frmStreamer.WindowState <> FormWindowState.Minimized And Now < deadline
            Application.DoEvents()
        End While
        Assert.Equal(FormWindowState.Minimized, Forms.frmStreamer.WindowState)
        Assert.Equal(FormWindowState.Normal, Forms.frmMain.WindowState)
        Forms.frmStreamer.Close()
    End Sub

    <Fact>
    Public Sub OptionsChangesTheStorageFolder()
        ' Storage and the stored setting are saved first ("NOT THERE" when none is set) and put
        ' back at the end, so later tests see the same folder.
        Dim oldStorage = DefaultStorage, oldSetting = GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
        Dim chosen = Path.Combine(Path.GetTempPath(), "storage-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(chosen)
        Desktop = chosen
        Forms.frmStreamer.Show()
        Using d As New Dialogs()
            ' Browsing builds "braneDor Movies" under Desktop, here the new temporary folder, and
            ' reports the path in a message box.
            Forms.frmStreamer.btnBrowseForDefaultStorage.PerformClick()
            Assert.Contains("Your downloaded or recorded media will be stored at : " & chosen & "\braneDor Movies", d.Texts)
        End Using
        Assert.Equal(chosen & "\braneDor Movies", DefaultStorage)
        Assert.True(Directory.Exists(chosen & "/braneDor Movies/CONVERTED_MEDIA"))
        Forms.frmStreamer.Close()
        DefaultStorage = oldStorage
        SaveSetting("braneDor", "DefaultStorage", "value", oldSetting)
        Directory.Delete(chosen, True)
    End Sub
End Class
