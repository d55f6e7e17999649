Imports System.Reflection
Imports braneDor.ModMain

Public Class StartTests
    ''' <summary>
    ''' Folder named by the STUBS environment variable; tests read counter.log from it and rewrite
    ''' the update server's version page under its www folder.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = Environment.GetEnvironmentVariable("STUBS")

    Private Shared Function CounterLog() As String
        ' Returns "" when counter.log does not exist yet, so a test can take the length before an
        ' action and read Substring(before) afterwards to see only what that action appended; with
        ' 120 characters before, Substring(120) is the new part.
        Return If(File.Exists(Stubs & "/counter.log"), File.ReadAllText(Stubs & "/counter.log"), "")
    End Function

    Private Shared Function NewFolder() As String
        ' The GUID in "N" format gives 32 hex digits without hyphens, so every call makes a new,
        ' empty folder.
        Dim folder = Path.Combine(Path.GetTempPath(), "braneDor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub DefaultStorageIsCreatedUnderMyVideosWhenNoneIsSet()
        ' Clears every braneDor setting, so GetDefaultStorage starts with no stored folder and has
        ' to build the default one.
        DeleteSetting("braneDor")
        Dim expected = Environment.GetFolderPath(Environment.SpecialFolder.MyVideos) & "\braneDor Movies"
        Dim got = braneDor.My.MyProject.Application.GetDefaultStorage()
        Assert.Equal(expected, got)
        Assert.True(Directory.Exists(got & "\CONVERTED_MEDIA"))
        Assert.Equal(expected, GetSetting("braneDor", "DefaultStorage", "value"))
    End Sub

    <Fact>
    Public Sub AStorageFolderThatIsGoneIsChosenAgain()
        Dim chosen = Path.Combine(Path.GetTempPath(), "storage-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(chosen)
        ' The stored folder does not exist, and Desktop points to a real folder, so the new choice
        ' is expected to land under Desktop.
        SaveSetting("braneDor", "DefaultStorage", "value", chosen & "\gone")
        Desktop = chosen
        Using d As New Dialogs()
            Assert.Equal(chosen & "\braneDor Movies", braneDor.My.MyProject.Application.GetDefaultStorage())
            Assert.Contains(d.Texts, Function(t) t.StartsWith("Your downloaded or recorded media will be stored at"))
        End Using
        Assert.True(Directory.Exists(chosen & "/braneDor Movies/CONVERTED_MEDIA"))
    End Sub

    <Fact>
    Public Sub AStorageFolderThatCannotBeMadeIsChosenAgain()
        Dim chosen = NewFolder()
        ' Not even root can make a folder in /proc.
        Desktop = "/proc"
        ' Choose runs when the folder dialog opens and moves Desktop from /proc to a writable
        ' folder, so the second attempt succeeds and the error is shown exactly once.
        Using d As New Dialogs()
            d.Choose = Sub(f) Desktop = chosen
            BrowseForDefaultStorage()
            Assert.Single(d.Texts, Function(t) t.Contains("Cannot Create Default Media Storage folder"))
        End Using
        Assert.Equal(chosen & "\braneDor Movies", DefaultStorage)
        Assert.True(Directory.Exists(chosen & "/braneDor Movies/CONVERTED_MEDIA"))
    End Sub

    <Fact>
    Public Sub StartShowsTheMainWindowThenTheTrialIsRefused()
        ' An existing storage folder is stored, so startup has nothing to ask;
        ' Assert.Empty(d.Texts) then checks that no message box appeared.
        SaveSetting("braneDor", "DefaultStorage", "value", NewFolder())
        bStartUp = True
        Dim before = CounterLog().Length
        Dim app = braneDor.My.MyProject.Application
        Using d As New Dialogs()
            ' The private Startup handler is called by reflection with app as sender and Nothing
            ' as event args.
            app.GetType().GetMethod("MyApplication_Startup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, {app, Nothing})
            Assert.True(Dialogs.Pump(60, Function() Forms.frmRegister.Visible))
            Assert.Empty(d.Texts)
        End Using
        Assert.Equal("Vers " & FileVersionInfo.GetVersionInfo(AppPath() & "/braneDor.exe").FileVersion, Forms.frmMain.Vers.Text)
        ' The counter line joins machine name, stored licence, run count li and the event with
        ' "|".
        Assert.Contains(My.Computer.Name & "|" & strUserLicense_registry & "|" & li & "|Program_Startup_Complete", CounterLog().Substring(before))
        Assert.True(Forms.frmGoogleSearch.Visible)
        Assert.Contains("Trial of braneDor Desktop has ended", Forms.fTip.Msg.Text)
        Assert.True(File.Exists(DataPath() & "/SupportFiles/STOPPED.htm"))
    End Sub

    <Fact>
    Public Sub TheTrialPromptSavesALicenceOnlyWhenConfirmedThenEndsTheProgram()
        DeleteSetting("braneDor")
        bStartUp = False
        Dim main = Forms.frmMain
        main.Show()
        main.Enabled = False
        Forms.frmRegister.Show()
        ' The key is padded with spaces; the saved value must be "KEY-123", trimmed.
        Forms.frmRegister.txtLicense.Text = " KEY-123 "
        Dim enter = Forms.frmRegister.GetType().GetMethod("txtLicense_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using d As New Dialogs(DialogResult.No)
            ' Enter is sent straight to the KeyDown handler; answering No must leave the registry
            ' untouched and the main window shown.
            enter.Invoke(Forms.frmRegister, {Nothing, New KeyEventArgs(Keys.Enter)})
        End Using
        Assert.Equal("NOT_IN_REGISTRY", GetSetting("braneDor", "Software License", "Value", "NOT_IN_REGISTRY"))
        Assert.True(main.Visible)
        Using d As New Dialogs(DialogResult.Yes)
            Forms.frmRegister.btnActivate.PerformClick()
            ' Texts(1) is the second message of the Activate click.
            Assert.StartsWith("The License in the textbox has been saved", d.Texts(1))
        End Using
        Assert.Equal("KEY-123", GetSetting("braneDor", "Software License", "Value"))
        Assert.True(main.IsDisposed)
        DeleteSetting("braneDor")
        ' Reset so later tests can close forms normally.
        bClosingProgram = False
    End Sub

    <Fact>
    Public Sub ALaterStartRefreshesTheDataFolderButKeepsTheCounter()
        DefaultStorage = NewFolder()
        CopyToRoaming()
        File.Delete(DataPath() & "/SupportFiles/STOPPED.htm")
        ' The counter file l holds 41; after the second CopyToRoaming li is 42, so the count is
        ' read back from the file and raised by one, and STOPPED.htm is restored.
        File.WriteAllText(DataPath() & "/SupportFiles/l", "41")
        CopyToRoaming()
        Assert.True(File.Exists(DataPath() & "/SupportFiles/STOPPED.htm"))
        Assert.Equal(42, li)
    End Sub

    <Fact>
    Public Sub ADifferentVersionOnTheUpdateServerOffersTheUpdate()
        Dim version = Stubs & "/www/fenlevo.example/ASP/ReturnVersionFENLEVO.asp"
        Dim served = File.ReadAllText(version)
        ' Any value differing from the running version triggers the offer; Finally puts the served
        ' version back for other tests.
        File.WriteAllText(version, "9.9.9.9")
        Try
            Using d As New Dialogs(DialogResult.No)
                braneDor.My.MyProject.Application.DoUpdate()
                Assert.StartsWith("A NEW UPDATE for braneDor is available but NOT Required", d.Texts(0))
                Assert.StartsWith("You can download the NEW UPDATE the NEXT time", d.Texts(1))
            End Using
        Finally
            File.WriteAllText(version, served)
        End Try
    End Sub

    <Fact>
    Public Sub TheShutdownLogReachesTheCounterWithoutCharactersThatWouldBreakTheAddress()
        sRunLog = "FEEDBACK: rock & roll #1" & vbCrLf
        Dim before = CounterLog().Length
        eval("Program_was_shutdown_by_user_normally")
        Dim sent = CounterLog().Substring(before)
        Assert.Contains("|Vers: ", sent)
        ' "&" and "#" are dropped: "rock & roll #1" becomes "rock  roll 1", with two spaces where
        ' the ampersand was.
        Assert.Contains("FEEDBACK: rock  roll 1", sent)
        Assert.Contains("Program_was_shutdown_by_user_normally", sent)
    End Sub

    <Fact>
    Public Sub ClosingIsRefusedWhileRecordingThenSavesTheCounterAndCleansUp()
        bStartUp = False
        Forms.frmMain.Show()
        ' Crimson is the colour btnRip shows while recording; answering No to the warning must
        ' keep the window open.
        Forms.frmMain.btnRip.ForeColor = Color.Crimson
        Using d As New Dialogs(DialogResult.No)
            Forms.frmMain.Close()
            Assert.StartsWith("WARNING: This action WILL CANCEL YOUR RECORDING", d.Texts.Single())
        End Using
        Assert.True(Forms.frmMain.Visible)
        Forms.frmMain.btnRip.ForeColor = Color.Lime
        li = 7
        File.WriteAllText(TmpPath & "/left.htm", "")
        Forms.frmMyLinks.Show()
        Forms.frmMain.Close()
        ' Closing writes li to the counter file l, deletes left.htm from TmpPath and closes
        ' frmMyLinks.
        Assert.Equal("7", File.ReadAllText(DataPath() & "/SupportFiles/l").Trim())
        Assert.False(File.Exists(TmpPath & "/left.htm"))
        Assert.False(Forms.frmMyLinks.Visible)
        bClosingProgram = False
    End Sub
End Class
