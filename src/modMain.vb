Imports System.IO
Imports Microsoft.Win32
''' <summary>
''' Keeps program-wide state in public module fields and supplies the shared helpers the forms call:
''' message and help windows, choosing the media storage folder, refreshing the roaming data copy,
''' launching the external downloader, plain HTTP text fetches, screen-resolution switching, and
''' building a local HTML page of Reddit listings enriched with OMDb details. Many helpers swallow
''' errors through On Error Resume Next or an empty Catch and report through eval. eval appends to
''' the in-memory log sRunLog and, for a few action strings, sends data to a remote counter page.
''' GetStringResponse is the one HTTP reader and returns "NOTFOUND" instead of throwing, so callers
''' test for that string. CopyToRoaming counts files in DefaultStorage and sets li, which both eval
''' uploads carry, so DefaultStorage must hold a readable folder before it runs or the program ends.
''' </summary>
Module ModMain

    Public bUseBrowserControl As Boolean
    Public BLOCKEDCNT As Integer
    Public bIEStream As Boolean
    Public sLastIMDBPage As String
    Public theBrowser As MyWebBrowser
    Public theBrowserTOZOOM As MyWebBrowser
    Public bAppTips As Boolean
    Public fTipCnt As Integer = 0
    Public sLastSelected As String
    Public UnknownDoMain As String
    Public bUserSiteEntered As Boolean
    Public sQueueLink As String
    Public sQueueFileName As String
    Public sSelectedHost As String
    Public SecondCnt As Integer
    Public bConvertFolder As Boolean
    Public aDirFiles As Array
    Public Mscroll_loc As Integer
    Public TVScroll_loc As Integer
    Public bScroll As Boolean
    Public bTVscroll As Boolean
    Public sVidDesc As String
    Public sVidPicLink As String
    Public sJS_TV As String
    Public iTVPtr As Integer
    Public sTVStr As String
    Public iTVVidCnt As Integer
    Public bQuikLinks As Boolean
    Public bVeeHDPlaying As Boolean
    Public bUserClickedCancel As Boolean
    Public bDocumentCompleted As Boolean
    Public sLatestTvShowPage As String
    Public iNextTVShowLoc As Integer
    Public iTVShowCnt As Integer
    ''' <summary>
    ''' Time of day captured once when the module is first touched, not when the main form opens.
    ''' </summary>
    Public sStarTime As String = Now.TimeOfDay.ToString
    ''' <summary>
    ''' Direct-download URL derived by fGoogleLinks; it keeps its previous value whenever
    ''' fGoogleLinks returns a link unchanged.
    ''' </summary>
    Public sGoogleDriveDL As String = ""
    ''' <summary>
    ''' Counter value set by CopyToRoaming from the roaming file l (1 when that file is missing,
    ''' forced to 100 in some cases) and included in both eval upload URLs.
    ''' </summary>
    Public li As Integer
    Public SelectionURLWhereClicked As String
    Public sLastFenleVoCatch As String
    Public bTogglePanel7 As Boolean
    Public bMP4Playing As Boolean
    Public bInternetConnected As Boolean
    ''' <summary>
    ''' Run log built by eval (with timestamps) and RefreshIO (without); eval rewrites it into a
    ''' filtered, percent-encoded form when the normal-shutdown action is logged.
    ''' </summary>
    Public sRunLog As String
    ''' <summary>
    ''' WinINet export that drops one URL from the local internet cache; eval calls it before each
    ''' counter request so an identical earlier URL is not answered from cache.
    ''' </summary>
    Public Declare Auto Function DeleteUrlCacheEntry Lib "wininet.dll" Alias "DeleteUrlCacheEntryA" (ByVal lpszUrlName As String) As Long
    Public sPageTitle As String = "Google Drive Shared HD Movies (Stream / Record / Download)"
    Public sRedditPage As String = "http://www.reddit.com/r/fullmoviesonvimeo/new/"
    Public sIEDomain As String = "Mysite.com"
    Public GOOGLE_ParmType As String = "NOTSET"
    Public brw_VerticalFRAMELoc As Integer = 1
    Public GOOGLE_VerticalFRAMELoc As Integer = 154 '620 \2 =310 (510/2=255)
    Public sFileWithPathname As String
    Public sJustFilename As String
    Public bConverting As Boolean
    Public RTmp4DownloadLink As String = "NOT FOUND"
    Public sConvertedMedia As String
    Public MEGALINK As String
    Public bIs3QtrSize As Boolean
    Public sDomain As String = "Mysite.com"
    ''' <summary>
    ''' Primary-screen size stored as text; DO_MAXSCREEN refreshes both values just before changing
    ''' resolution and DO_NORMSCREEN hands them back to dc.exe to restore that size.
    ''' </summary>
    Public theScreenWidth As String = Screen.PrimaryScreen.Bounds.Width
    Public theScreenHeight As String = Screen.PrimaryScreen.Bounds.Height
    ''' <summary>
    ''' True while the resolution is believed changed by DO_MAXSCREEN; each screen helper sets it to
    ''' the opposite value when its external call fails.
    ''' </summary>
    Public bMAXEDSCREEN As Boolean = False
    Public sSearch As String = "Search for Video"
    Public ConATTR As String = ""
    Public ConEXT As String = ""

    Public sLastRipCatch As String = ""
    Public DivXPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\DivX"
    Public sIMDBInfo As String = ""
    Public sVeeHDSearch As String = ""
    Public sVeeHDVidLink As String = ""
    Public sStageVUSearch As String = ""
    Public cntrEndStream As Integer = 30
    Public sTVModeLink As String = "http://www.levidia.ch/?tab=recent&v=episodes&page=1"
    Public sMovieModeLink As String = "http://www.levidia.ch/video-hosts.php?h=65&v=movies"
    Public iLoadRecentTempCnt As Integer = 0
    Public bClosingProgram As Boolean = False
    Public Desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
    Public Roaming As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    ''' <summary>
    ''' Read once at module initialization from the settings store used by GetSetting;
    ''' "NOT_IN_REGISTRY" is the fallback, and the value is embedded in both eval upload URLs.
    ''' </summary>
    Public strUserLicense_registry As String = GetSetting("braneDor", "Software License", "Value", "NOT_IN_REGISTRY")
    Public bPopUpBlocker As Boolean = True
    Public bStartUp As Boolean = True
    Public bMaintenance As Boolean = False
    Public SearchEngine As String = "VeeHD"
    Public bBrwsMouseClick As Boolean = False
    ''' <summary>
    ''' Empty until BrowseForDefaultStorage reads the saved folder back; CopyToRoaming counts the
    ''' files directly inside it.
    ''' </summary>
    Public DefaultStorage As String = ""
    Public lastSearchInfo As String = ""
    Public SpecialSystemFolder_type As Environment.SpecialFolder = Environment.SpecialFolder.System
    Public sSYS As String = Environment.GetFolderPath(SpecialSystemFolder_type)

    ''' <summary>
    ''' Reuses the fTip form as a large black-and-yellow banner; DoEvents lets it paint at once even
    ''' if the caller keeps the UI thread busy afterwards.
    ''' </summary>
    Public Sub ShowMsg(ByVal msg As String)
        On Error Resume Next
        With fTip
            .Show()
            .Msg.BackColor = Color.Black
            Dim newFont As New Font("Segoe UI", 14, FontStyle.Bold)
            .Msg.Font = newFont
            .Msg.TextAlign = ContentAlignment.MiddleCenter
            .Msg.Text = msg
            .Msg.ForeColor = Color.Yellow
            My.Application.DoEvents()
        End With
    End Sub

    ''' <summary>
    ''' Returns the file's FileVersion resource string; a missing file, or one with no version
    ''' resource (FileVersion is Nothing, so ToString throws), is logged through eval and yields an
    ''' empty string.
    ''' </summary>
    Function sFileVersion(ByVal sFileName As String) As String
        Try
            Dim getVersion As FileVersionInfo
            getVersion = FileVersionInfo.GetVersionInfo(sFileName)

            Return getVersion.FileVersion.ToString
        Catch
            eval("ERROR: " & Err.Description & " - FILE VERSION ERROR.")
            Err.Clear()
            Return ""
        End Try

    End Function

    Public Function AppPath() As String
        Return My.Application.Info.DirectoryPath
    End Function
    ''' <summary>
    ''' Root of the writable data copy that CopyToRoaming creates and refreshes from the install
    ''' folder; SupportFiles, Content and BackGround live beneath it.
    ''' </summary>
    Public Function DataPath() As String
        Return Roaming & "\braneDor Utilities"
    End Function

    ''' <summary>
    ''' Reads a whole text file; under On Error Resume Next a missing or locked file leaves the
    ''' result at Nothing, which Val later treats as 0.
    ''' </summary>
    Public Function sResult(ByVal sPath As String) As String
        On Error Resume Next
        sResult = My.Computer.FileSystem.ReadAllText(sPath)

    End Function
    ''' <summary>
    ''' Makes the user choose a folder in which the media folder and its CONVERTED_MEDIA subfolder
    ''' are created, saves that path with SaveSetting and loads it into DefaultStorage. Cancelling
    ''' is accepted only when a previously saved folder still exists. Otherwise, and after a
    ''' creation failure the user chooses to retry, control jumps back to label 10 to repeat the
    ''' prompt.
    ''' </summary>
    Public Sub BrowseForDefaultStorage()

        Dim sRes As String
        Dim ReturnValue As DialogResult
        ' "NOT THERE" marks that no folder was ever saved; the Cancel branch relies on this
        ' sentinel, or on the saved folder having vanished, to refuse cancelling.
        Dim sDefFolderW As String = GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
        Try

            With frmMain
10:
                ' Label 10 above this prompt is where both retry paths return, so the instructions
                ' and the folder dialog are shown again each time.
                MsgBox("When you click OK you will be prompted for a folder location to store your braneDor media (videos/audio/converted files)." & vbCrLf & vbCrLf & "braneDor will create folders named: 'braneDor Movies' and a sub folder named 'CONVERTED_MEDIA' to hold your filetype conversions you create. If possible, select a folder that is NOT on your main C:\ drive  to leave room for software you install." & vbCrLf & vbCrLf & "EXAMPLE: If the E:\ root drive location is chosen, the folders created will be:  'E:\braneDor Movies', and a sub folder 'E:\braneDor Movies\CONVERTED_MEDIA'. PLEASE CHOOSE WISELY !", MsgBoxStyle.Exclamation, "IMPORTANT INSTRUCTIONS: 'braneDor Movies'")
                .FolderBrowser.Reset()
                .FolderBrowser.SelectedPath = Desktop
                .FolderBrowser.Description = "Select a Location on your computer to store your braneDor media. "
                .FolderBrowser.ShowNewFolderButton = False
                ReturnValue = .FolderBrowser.ShowDialog()
                ' Only OK with a non-empty selection proceeds to folder creation; any other result
                ' is handled by the Else branch.
                If ReturnValue = DialogResult.OK And Not (.FolderBrowser.SelectedPath = "") Then
                    Dim bContinue As Boolean = True
                    ' The loop body runs once: success clears bContinue, and a failure either ends
                    ' the program or jumps out to label 10.
                    Do While bContinue
                        Try
                            ' A drive root such as E:\ already ends in a backslash, so appending
                            ' the backslash-led folder name yields a doubled separator that
                            ' Replace collapses; Dir with the Directory attribute returns an empty
                            ' string when the folder is absent.
                            sRes = Dir(Replace(.FolderBrowser.SelectedPath & "\braneDor Movies", "\\", "\"), FileAttribute.Directory)
                            If sRes = "" Then
                                ' Both folders are created only when the parent is absent; an
                                ' existing parent is accepted as is, without checking for the
                                ' subfolder.
                                MkDir(Replace(.FolderBrowser.SelectedPath & "\braneDor Movies", "\\", "\"))
                                MkDir(Replace(.FolderBrowser.SelectedPath & "\braneDor Movies\CONVERTED_MEDIA", "\\", "\"))
                            End If
                            sDefFolderW = Replace(.FolderBrowser.SelectedPath & "\braneDor Movies", "\\", "\")
                            ' Saved first because DefaultStorage is later read back from this
                            ' setting rather than taken from sDefFolderW.
                            SaveSetting("braneDor", "DefaultStorage", "value", sDefFolderW)
                            bContinue = False
                        Catch ex As Exception
                            ' Answering No ends the process at once with End; Yes returns to the
                            ' prompt.
                            If MsgBox(Err.Description & vbCrLf & vbCrLf & "Cannot Create Default Media Storage folder for braneDor - Video On Demand at: " & vbCrLf & vbCrLf & sDefFolderW & vbCrLf & vbCrLf & "Make sure this disk area is not write protected !Click YES to selecting a new Default Storage area or NO to EXIT.", MsgBoxStyle.YesNo, "braneDor") = MsgBoxResult.No Then
                                End
                            End If
                            GoTo 10
                        End Try
                    Loop
                Else
                    If ReturnValue = DialogResult.Cancel Then
                        ' Cancelling is allowed only if a saved folder exists on disk, in which
                        ' case the earlier choice is kept.
                        If sDefFolderW = "NOT THERE" Or Not My.Computer.FileSystem.DirectoryExists(sDefFolderW) Then
                            MsgBox("No Default Storage exists.  You must create it to run the program. Click OK to try again.", MsgBoxStyle.Critical, "NO DEFAULT STORAGE SELECTED")
                            GoTo 10
                        End If
                    End If
                End If
                ' Re-reading the setting makes DefaultStorage reflect whatever is stored, whether
                ' just saved or kept from before; if OK came back with an empty path and nothing
                ' was ever saved, it is "NOT THERE".
                DefaultStorage = GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
                MsgBox("Your downloaded or recorded media will be stored at : " & DefaultStorage)
            End With

        Catch
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Wraps sTitle and sText in a dark HTML page, writes it to VQ_help.htm under TmpPath and shows
    ''' it in frmInfo's browser at the given size; both strings are inserted without encoding, so
    ''' callers may pass HTML markup.
    ''' </summary>
    Public Sub HelpMe(ByVal sTitle As String, ByVal sText As String, ByVal iWidth As Integer, iHeight As Integer)
        On Error Resume Next
        Dim sFP As String
        Dim sW As StreamWriter
        Dim sHTM As String
        sHTM = "<!DOCTYPE HTML><html><head><title></title><head></head><body style=" & Chr(34) & "margin:50;padding-bottom:50;padding-left:50" & Chr(34) & " onContextMenu = " & Chr(34) & "return false" & Chr(34) & "><script>document.body.style.backgroundColor=" & Chr(34) & "#282828" & Chr(34) & "; document.body.style.color= " & Chr(34) & "white" & Chr(34) & "; </script><br/> <h3 style=" & Chr(34) & "text-align: center;color:gold" & Chr(34) & ">" & sTitle & "</h3><div>" & sText & "</div></body></html>"

        sFP = TmpPath & "\VQ_help.htm"
        If My.Computer.FileSystem.FileExists(TmpPath & "\VQ_help.htm") Then
            Kill(TmpPath & "\VQ_help.htm")
        End If


        sW = New StreamWriter(sFP)
        sW.WriteLine(sHTM)
        ' Disposing flushes and closes the file before the browser is told to load it.
        sW.Dispose()
        With frmInfo
            .Width = iWidth
            .Height = iHeight
            .brwMain.ScrollBarsEnabled = True
            .Show()

            .brwMain.Navigate(TmpPath & "\VQ_help.htm")
        End With


    End Sub

    ''' <summary>
    ''' Picks one of ten fixed names at random, falling back to the last one if anything fails.
    ''' </summary>
    Private Function sTrailer() As String
        Try
            Randomize()
            ' Rnd returns a value in [0, 1), so Int(10 * Rnd + 1) is 1 to 10; for example 0.95
            ' gives Int(10.5) = 10, which falls to Case Else. Randomize reseeds from the timer on
            ' every call.
            Dim iRnd As Integer = (Int((10 * Rnd()) + 1))
            Dim sFilename As String
            Select Case iRnd
                Case 1
                    sFilename = "JurassicPark"
                Case 2
                    sFilename = "DirtyHarryTrailer"
                Case 3
                    sFilename = "Chinatown"
                Case 4
                    sFilename = "ToyStory"
                Case 5
                    sFilename = "RaidersoftheLostArk"
                Case 6
                    sFilename = "TheMatrix"
                Case 7
                    sFilename = "TheGodfatherTrilogy"
                Case 8
                    sFilename = "Casablanca"
                Case 9
                    sFilename = "SierraMadre"
                Case Else
                    sFilename = "Terminator2"
            End Select
            sTrailer = sFilename
        Catch
            eval("Error picking trailer")
            Err.Clear()
            sTrailer = "Terminator2"
        End Try
    End Function
    ''' <summary>
    ''' Called only by eval after a startup or download report, with the server's numeric reply in
    ''' sCheck. It logs the pair, shows the welcome tip and the search form, then may start the
    ''' YouTube view; from On Error GoTo 22 onward any failure jumps to label 22.
    ''' </summary>
    Private Sub RefreshIO(ByVal sAction As String, ByVal sCheck As String)
        Dim iNumber As Integer = 0
        On Error Resume Next
        sRunLog &= sAction & " - " & sCheck & vbCrLf
10:
        fTip.Show()
        fTip.Opacity = 1
        fTip.Msg.Text = "Welcome!  Check back regularly. Pre-selected movies and TV Shows are updated regularly.   Use the 'Show Main', 'Show Streamer' and 'Youtube' buttons to move around.  To find movies click 'Show Main' and use 'Search' and/or select a supported site to search for a video.  Click 'Catch A Movie' to show external video links in the Streamer or YouTube videos you wish to download."
        frmGoogleSearch.Show()
        On Error GoTo 22
        ' Converting the numeric reply to Short raises an overflow for values above 32767, which
        ' also routes to label 22.
        Dim iLibNum As Short = sCheck
        ' The fetched text is used as a URL for brwYouTube; "NOTFOUND" (request failed) and an
        ' empty body skip both that navigation and the follow-up check.
        Dim sYoutube As String = GetStringResponse("http://www.vidhost.example/YTStartVideo.txt", 30000)
        If sYoutube <> "NOTFOUND" And sYoutube <> "" Then
            frmMain.brwYouTube.Navigate(sYoutube)
            Dim sResp As String = GetStringResponse("http://www.vidhost.example/ASP/StartbraneDorWithYT.asp", 30000)
            ' Only an exact "YES" body switches the main form to its YouTube view.
            If sResp = "YES" Then
                frmMain.gotoYoutube()
            End If
        End If
        ' The success path returns here, so the block at label 22, which logs and sets
        ' frmMain.r.Enabled, runs only after an error.
        Exit Sub
22:
        On Error Resume Next
        eval("IO REFRESHED")
        My.Application.DoEvents()
        frmMain.r.Enabled = True
    End Sub

    ''' <summary>
    ''' Busy-waits while pumping messages, so other event handlers, including re-entrant calls into
    ''' this module, can run during the pause; zero or negative values return immediately.
    ''' </summary>
    Public Sub Pause(ByVal Milliseconds As Integer)
        On Error Resume Next
        Dim EndTime As DateTime = Now.AddMilliseconds(Milliseconds)

        While EndTime > Now
            My.Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Central logging and reporting hook. For the startup and download actions it queries the
    ''' counter page and hands the numeric reply to RefreshIO without touching sRunLog. Every other
    ''' action is appended to sRunLog with a timestamp, and the normal-shutdown action also uploads
    ''' the encoded log.
    ''' </summary>
    Public Sub eval(ByVal sAction As String)
        On Error Resume Next

        Dim sResp As String
        Dim iErrCode As Integer
        If sAction = "Program_Startup_Complete" Or sAction = "DOWNLOAD" Then

            ' The loop exits only on a numeric reply; a failed request returns "NOTFOUND" after up
            ' to 30 s and is simply repeated, pumping messages between attempts.
            Do
                DeleteUrlCacheEntry("http://www.counter.example/ASP/evalUsage.asp?sAction=" & My.Computer.Name & "|" & strUserLicense_registry & "|" & li & "|" & sAction) ''CLEAR INTERNET CACHE of the FILE)
                sResp = GetStringResponse("http://www.counter.example/ASP/evalUsage.asp?sAction=" & My.Computer.Name & "|" & strUserLicense_registry & "|" & li & "|" & sAction, 30000)
                My.Application.DoEvents()
            Loop Until IsNumeric(sResp)
            RefreshIO(sAction, sResp)
            Exit Sub
        End If
        Dim sLOGGER As String
        Dim sChar As String
        sRunLog &= Now.ToString & " - " & sAction & vbCrLf
        If sAction = "Program_was_shutdown_by_user_normally" Then
            sLOGGER = ""
            ' Builds a URL-safe copy one character at a time. Letters, digits, space, underscore
            ' and colon pass the filter, lowercase letters included since only the test uses
            ' UCase. Space and colon then become %20 and %3A, slash is restored as %2F although
            ' the filter dropped it, and everything else, such as CR/LF and hyphens, is lost. For
            ' example "12:05:01 - OK" becomes "12%3A05%3A01%20%20OK".
            For iErrCode = 1 To Len(sRunLog)
                If InStr(" _1234567890ABCDEFGHIJKLMNOPQRSTUVWXYZ:", UCase(Mid(sRunLog, iErrCode, 1))) = 0 Then
                    sChar = ""
                Else
                    sChar = Mid(sRunLog, iErrCode, 1)
                End If
                If Mid(sRunLog, iErrCode, 1) = " " Then sChar = "%20"
                If Mid(sRunLog, iErrCode, 1) = "/" Then sChar = "%2F"
                If Mid(sRunLog, iErrCode, 1) = ":" Then sChar = "%3A"
                sLOGGER &= sChar
            Next
            ' The log is replaced by its encoded form, so any later entries are appended after
            ' already encoded text.
            sRunLog = sLOGGER

            ' Sends machine name, stored license value, li, application version and the encoded
            ' log as one query string with a 30 s timeout; the reply is ignored.
            sResp = GetStringResponse("http://www.counter.example/ASP/evalUsage.asp?sAction=" & My.Computer.Name & "|" & strUserLicense_registry & "|" & li & "|Vers: " & My.Application.Info.Version.ToString & "B" & vbCrLf & sRunLog, 30000)

        End If
    End Sub

    ''' <summary>
    ''' Keeps the roaming data copy in step with the install folder: on first run the whole folder
    ''' is copied, afterwards the top-level files of Content, BackGround and SupportFiles are
    ''' overwritten. A second step reads the counter file l into li and counts files in
    ''' DefaultStorage. Any IO failure in either step shows a message and ends the program through
    ''' EndApp.
    ''' </summary>
    Public Sub CopyToRoaming()
        Dim iLoop As Integer
        Dim sSourceDISKPathname, sTargetDiskPathname, fileName As String
        Dim strCount As String
        Dim iCnt As Integer
        ''''Copies the program's data folders to the Roaming location and updates their files.
        Try
            sSourceDISKPathname = AppPath() & "\braneDor Utilities"
            sTargetDiskPathname = Roaming & "\braneDor Utilities"
            ' EndApp terminates the process, so nothing after this branch runs when the install
            ' data is missing.
            If Not My.Computer.FileSystem.DirectoryExists(sSourceDISKPathname) Then
                MsgBox("Cannot access and copy required program directory. YOU MUST HAVE FULL SYSTEM READ AND WRITE PRIVILEGES TO USE THIS PROGRAM. Program must end.", MsgBoxStyle.Critical)
                eval("Cannot find src (" & sSourceDISKPathname & ") data folder to copy required data to Roaming folder")
                EndApp("Cannot access ROAMING Folder - END APP")
            End If
            If Not My.Computer.FileSystem.DirectoryExists(sTargetDiskPathname) Then
                My.Computer.FileSystem.CopyDirectory(sSourceDISKPathname, sTargetDiskPathname, True)
                eval("SUCCESS: Copied braneDor Utilities directory to Roaming location for DataPath.")
                ' Exit Try skips only the per-file refresh; the counter step below still runs
                ' after a fresh copy.
                Exit Try
            End If
            ' GetFiles lists top-level files only, so nested folders are not refreshed; each
            ' listed file is copied with overwrite enabled.
            aDirFiles = My.Computer.FileSystem.GetDirectoryInfo(sSourceDISKPathname & "\Content").GetFiles.ToArray
            If aDirFiles.Length > 0 Then
                For iLoop = LBound(aDirFiles) To UBound(aDirFiles)
                    fileName = aDirFiles(iLoop).Name
                    My.Computer.FileSystem.CopyFile(sSourceDISKPathname & "\Content\" & fileName, sTargetDiskPathname & "\Content\" & fileName, True)
                Next
            End If

            aDirFiles = My.Computer.FileSystem.GetDirectoryInfo(sSourceDISKPathname & "\BackGround").GetFiles.ToArray
            If aDirFiles.Length > 0 Then
                For iLoop = LBound(aDirFiles) To UBound(aDirFiles)
                    fileName = aDirFiles(iLoop).Name
                    My.Computer.FileSystem.CopyFile(sSourceDISKPathname & "\BackGround\" & fileName, sTargetDiskPathname & "\BackGround\" & fileName, True)
                Next
            End If

            aDirFiles = My.Computer.FileSystem.GetDirectoryInfo(sSourceDISKPathname & "\SupportFiles").GetFiles.ToArray
            If aDirFiles.Length > 0 Then
                For iLoop = LBound(aDirFiles) To UBound(aDirFiles)
                    fileName = aDirFiles(iLoop).Name
                    ' The counter file l is skipped so the roaming copy's value is not replaced by
                    ' the installed one.
                    If fileName = "l" Then GoTo 60


                    My.Computer.FileSystem.CopyFile(sSourceDISKPathname & "\SupportFiles\" & fileName, sTargetDiskPathname & "\SupportFiles\" & fileName, True)
60:
                Next
            End If
            eval("SUCCESS: Utilities UPDATED with NEW files")
        Catch
            MsgBox("Cannot access and/or copy required program data to required system folders. If you are running this program at work you probably do NOT have full system access.  You must be a designated administrator or have rights to control this system and its applications.  This program is to be used on your PERSONAL PC.  If you purchased a license it is expected that you will excute the program on a computer that you own and control. You can try executing the program as System Administrator but that should not be necessary.  YOU MUST HAVE FULL SYSTEM READ AND WRITE PRIVILEGES TO USE THIS PROGRAM. Program must end.", MsgBoxStyle.Critical)
            EndApp("Copy To Roaming Error")
        End Try
        ''CHECK COUNTER FILE'l' in Roaming Folder
        Try
            ' A missing file reads as Nothing, so Val gives 0 and li becomes 1.
            strCount = sResult(DataPath() & "\SupportFiles\l") 'add one to counter

            ' The stored value wraps at 4100: "4100" becomes "0" and li becomes 1, while "57"
            ' gives li = 58.
            If Val(strCount) = 4100 Then
                strCount = "0"
            End If
            li = Val(strCount) + 1

            ' With DefaultStorage still empty or pointing at a missing folder this throws, and the
            ' Catch ends the program.
            iCnt = My.Computer.FileSystem.GetDirectoryInfo(DefaultStorage).GetFiles.Count
            eval(DefaultStorage)
            eval("File Count: " & iCnt.ToString)

            ' li is forced to 100 when it exceeds 100 or the storage folder holds more than five
            ' files: li 58 with 6 files becomes 100, li 58 with 3 files stays 58.
            If li > 100 Or iCnt > 5 Then
                li = 100
            End If
        Catch
            MsgBox("Cannot access and/or copy required program data to required system folders. If you are running this program at work you probably do NOT have full system access.  You must be a designated administrator or have rights to control this system and its applications.  This program is to be used on your PERSONAL PC.  If you purchased a license it is expected that you will excute the program on a computer that you own and control. You can try executing the program as System Administrator but that should not be necessary.  YOU MUST HAVE FULL SYSTEM READ AND WRITE PRIVILEGES TO USE THIS PROGRAM. Program must end.", MsgBoxStyle.Critical)
            EndApp("Cannot Access Default Storage count")
        End Try
    End Sub

    ''' <summary>
    ''' Hands the job to the separate Download.exe: the target path goes into sS.txt and the URL
    ''' into sL.txt under TmpPath, both closed before the process starts so it reads complete files.
    ''' The call returns without waiting, and if a download process is already running the request
    ''' is dropped without notice rather than queued.
    ''' </summary>
    Public Sub StartDownload(ByVal sUrl As String, ByVal sFilePath As String)
        Try

            Dim sFP As String
            If bDownloadRunning() Then
                Exit Sub
            End If
            sFP = TmpPath & "\sS.txt"

            Dim sW As StreamWriter = New StreamWriter(sFP)
            sW.Write(sFilePath)
            sW.Dispose()
            sFP = TmpPath & "\sL.txt"
            Dim sW2 As StreamWriter = New StreamWriter(sFP)
            sW2.Write(sUrl)
            sW2.Dispose()
            My.Application.DoEvents()
            Dim p As Process = New Process
            p.StartInfo.FileName = AppPath() & "\Download.exe"
            p.Start()
            Exit Sub
        Catch
            MsgBox("The download could not be started: " & Err.Description, MsgBoxStyle.Critical)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Matches processes by the name download without extension; any such process, whatever started
    ''' it, counts as running.
    ''' </summary>
    Private Function bDownloadRunning() As Boolean
        On Error Resume Next
        Dim aProcess() As Process = Process.GetProcessesByName("download")
        If aProcess.Length = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Downloads synchronously with the system progress dialog, overwriting sFilePath; the 100
    ''' passed as connection timeout is in milliseconds. Any error, including the user cancelling
    ''' the dialog (UICancelOption.ThrowException), leads to a Yes/No prompt: Yes repeats the
    ''' download, No deletes the partial file and stops.
    ''' </summary>
    Public Sub DoDownload(ByVal sUrl As String, ByVal sFilePath As String)

        Try
            Do
                Try
                    My.Computer.Network.DownloadFile(sUrl, sFilePath, "", "", True, 100, True, FileIO.UICancelOption.ThrowException)
                    Exit Do
                Catch ex As Exception
                    If MsgBox("Retry this data download?", MsgBoxStyle.YesNo, Err.Description) = MsgBoxResult.Yes Then
                        eval(Err.Description & " DoDownload RETRY")
                        Err.Clear()
                    Else
                        eval(Err.Description & "DoDownload canceled by user")
                        ' Kill raises if no file was written; that error escapes the inner Try and
                        ' is swallowed by the outer Catch.
                        Kill(sFilePath)
                        Err.Clear()
                        Exit Do
                    End If
                End Try
            Loop
            My.Application.DoEvents()
        Catch
            Err.Clear()
        End Try
    End Sub
    Public Sub ShowNotes(ByVal sTitle As String, ByVal Notes As String)
        On Error Resume Next
        With frmNOTES
            .lblHelpTitle.Text = sTitle
            .lblHelpNotes.Text = Notes
            .Show()
            .BringToFront()

        End With
    End Sub
    ''' <summary>
    ''' Decodes a fixed set of percent escapes with successive Replace calls rather than a general
    ''' decoder, so order matters. "%25" becomes "%" only after "%20" has been handled, so "%2520"
    ''' ends as "%20" rather than a space. "%3A%2F%2F" is replaced as a unit before the single %2F
    ''' and %3A steps.
    ''' </summary>
    Public Function unescape(ByVal sConvert As String) As String
        On Error Resume Next
        sConvert = Replace(sConvert, "%20", " ")
        sConvert = Replace(sConvert, "%22", "'")
        sConvert = Replace(sConvert, "%3C", "<")
        sConvert = Replace(sConvert, "%3E", ">")
        sConvert = Replace(sConvert, "%23", "#")
        sConvert = Replace(sConvert, "%25", "%")
        sConvert = Replace(sConvert, "%7B", "{")
        sConvert = Replace(sConvert, "%7D", "}")
        sConvert = Replace(sConvert, "%7C", "|")
        sConvert = Replace(sConvert, "%5C", "\")
        sConvert = Replace(sConvert, "%5E", "^")
        sConvert = Replace(sConvert, "%7E", "~")
        sConvert = Replace(sConvert, "%5B", "[")
        sConvert = Replace(sConvert, "%5D", "]")
        sConvert = Replace(sConvert, "%60", "`")
        sConvert = Replace(sConvert, "%3A%2F%2F", "://")
        sConvert = Replace(sConvert, "%2F", "/")
        sConvert = Replace(sConvert, "%3A", ":")
        sConvert = Replace(sConvert, "%3F", "?")
        sConvert = Replace(sConvert, "%3D", "=")
        sConvert = Replace(sConvert, "%3A", ":")
        sConvert = Replace(sConvert, "%26", "&")
        sConvert = Replace(sConvert, "%2D", "-")
        sConvert = Replace(sConvert, "%2C", ",")
        sConvert = Replace(sConvert, "%3B", ";")
        Return sConvert
    End Function

    ''' <summary>
    ''' Explains the cache problem and, only when the user answers Yes, starts rundll32 on the
    ''' Internet Options cache-clearing entry point with argument 8; it does not wait for the
    ''' cleanup to finish.
    ''' </summary>
    Public Sub CLEARTHECACHE()
        On Error Resume Next
        Dim iRes As Integer

        iRes = MsgBox("If the recording process has been working for you and it doesn't work now there are a couple of reasons why.  The USUAL reason WHY is that your Internet Explorer(IE) cache needs to be cleared or (other uncommon reasons) the IE browser has gone south on you and needs to be re-installed or you have installed a security program that will not allow this program to copy the IE cache file to create your recording." & vbCrLf & vbCrLf & "To CLEAR the Internet Explorer Cache click YES.  " & _
                    "If you wish to do this through IE, click NO and open IE and goto Internet Options and Delete Temporary Files.", MsgBoxStyle.YesNo)
        If iRes = MsgBoxResult.Yes Then
            Process.Start("rundll32.exe", "InetCpl.cpl,ClearMyTracksByProcess 8")
            eval("CLEARTHECACHE performed")
        End If
    End Sub
    ''' <summary>
    ''' Compares each lowercased process name with sProcName exactly as passed, so callers must pass
    ''' a lowercase name without ".exe" ("Chrome" never matches).
    ''' </summary>
    Public Function bProcIsRunning(ByVal sProcName As String) As Boolean
        On Error Resume Next
        Dim vProc As Process
        For Each vProc In Process.GetProcesses
            If vProc.ProcessName.ToLower() = sProcName Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same matching rule as bProcIsRunning; every match is killed, and processes that cannot be
    ''' killed are skipped by On Error Resume Next.
    ''' </summary>
    Public Sub killProc(ByVal sProcName As String)
        On Error Resume Next

        Dim vProc As Process
        For Each vProc In Process.GetProcesses
            If vProc.ProcessName.ToLower() = sProcName Then
                vProc.Kill()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Logs sMsg, then logs the normal-shutdown action, which uploads the encoded run log, and
    ''' stops the process with End, so form closing handlers do not run.
    ''' </summary>
    Public Sub EndApp(ByVal sMsg As String)
        On Error Resume Next

        eval(sMsg)
        eval("Program_was_shutdown_by_user_normally")
        End
    End Sub
    ''' <summary>
    ''' Refresh plus DoEvents paints the notice immediately, since callers such as ShowRedditMovies
    ''' follow with blocking network calls.
    ''' </summary>
    Public Sub ShowCancelNav(ByVal sUrlOpening As String)
        On Error Resume Next
        frmResponse.Show()
        frmResponse.lURL.Text = sUrlOpening
        frmResponse.Refresh()
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Performs a GET with the user's default credentials and a timeout in milliseconds. Any
    ''' exception (name lookup failure, timeout, or a non-success status, which GetResponse throws)
    ''' and an empty body both return "NOTFOUND", so callers cannot tell them apart.
    ''' </summary>
    Function GetStringResponse(ByVal sPage As String, ByVal WaitTime As Integer) As String
        Try
            Dim webRequest As Net.HttpWebRequest
            webRequest = System.Net.HttpWebRequest.Create(sPage)
            webRequest.Credentials = System.Net.CredentialCache.DefaultCredentials
            Dim response As Net.HttpWebResponse
            webRequest.Timeout = WaitTime
            response = webRequest.GetResponse()
            Dim stringResult As String
            Using reader = New StreamReader(response.GetResponseStream())
                stringResult = reader.ReadToEnd()
                reader.Close()

                response.Close()
                If Len(stringResult) > 0 Then Return stringResult Else Return "NOTFOUND"
            End Using
        Catch
            Err.Clear()
            Return "NOTFOUND"
        End Try

    End Function


    ''' <summary>
    ''' Records the current resolution before running dc.exe -max hidden, then spins with DoEvents
    ''' until it exits. The exit code is not examined, so bMAXEDSCREEN becomes True whenever the
    ''' tool starts and finishes; only a failure to start or another exception leaves it False with
    ''' a message.
    ''' </summary>
    Public Sub DO_MAXSCREEN()

        Dim bErrored As Boolean
        Try
            theScreenWidth = Screen.PrimaryScreen.Bounds.Width
            theScreenHeight = Screen.PrimaryScreen.Bounds.Height

            Dim proc As Process = New Process()
            proc.StartInfo.FileName = DataPath() & "\SupportFiles\dc.exe"
            proc.StartInfo.Arguments = "-max"
            proc.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            proc.StartInfo.CreateNoWindow = True
            proc.Start()
            My.Application.DoEvents()
            While Not proc.HasExited
                My.Application.DoEvents()
            End While
            bMAXEDSCREEN = True

        Catch
            Err.Clear()
            bErrored = True
        End Try
        If bErrored = True Then
            bMAXEDSCREEN = False
            MsgBox("An Error Occurred. Setting MAXSCREEN could not be performed.")
        End If
    End Sub


    Public Sub DO_NORMSCREEN()

        Dim bErrored As Boolean
        Try
            Dim proc As Process = New Process()
            proc.StartInfo.FileName = DataPath() & "\SupportFiles\dc.exe"
            ' Passes the size recorded by DO_MAXSCREEN, for example -width=1920 -height=1080, so
            ' the pair must have been captured before the resolution was changed.
            proc.StartInfo.Arguments = "-width=" & theScreenWidth & " -height=" & theScreenHeight
            proc.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            proc.StartInfo.CreateNoWindow = True
            proc.Start()
            My.Application.DoEvents()
            eval("MAXSCREEN CLOSED")
            My.Application.DoEvents()
            While Not proc.HasExited
                My.Application.DoEvents()
            End While
            bMAXEDSCREEN = False

        Catch
            Err.Clear()
            bErrored = True
        End Try
        ' On failure the flag is set back to True, so the program still treats the resolution as
        ' changed.
        If bErrored = True Then
            bMAXEDSCREEN = True
            MsgBox("An Error Occurred returning to your PREVIOUS screen size. Please re-start the program or re-install it to make sure all external functions have been installed.")
        End If
    End Sub

    ''' <summary>
    ''' Fetches the listing page in sRedditPage and writes RedditLinks.htm under TmpPath: navigation
    ''' links, one table row per post, and navigation again at the bottom. Posts whose titles carry
    ''' a year in brackets are looked up on OMDb by title and year; others get a plain NO
    ''' DESCRIPTION row. Under On Error Resume Next a missing marker makes InStr or Mid raise, the
    ''' statement is skipped, and the variable keeps its earlier value.
    ''' </summary>
    Public Sub ShowRedditMovies()
        On Error Resume Next
        Dim iStartLoc, iEndLoc As Integer
        Dim iTitleLoc, iAPIStart, iAPIEnd, iLinkLoc As Integer
        Dim sNext5Pages As String
        Dim srw As StreamWriter
        Dim sHTML, sDirectedBy, sImdbId, sAPIResp, sImdbScore, sGenre, sWrittenBy, sHREF, sNameofVideo, sYear As String
        Dim sRuntime, sPoster, sActors, sPlot, sNameHtml As String

        ShowCancelNav("Loading Content")
        sHTML = GetStringResponse(sRedditPage, 10000)

        Dim sRedditFilename As String = TmpPath & "\RedditLinks.htm"
        srw = New StreamWriter(sRedditFilename)
        srw.WriteLine("<html><head><title>Enter a Page or File Name</title></head><body oncontextmenu=" & Chr(34) & "return false;" & Chr(34) & " style=" & Chr(34) & "background-color:black;font:bold 12px arial, verdana;color:white;" & Chr(34) & " background=" & Chr(34) & "http://www.vidhost.example/images/t1.png" & Chr(34) & " >")
        ' The nav-buttons block decides the header: both before= and after= give PREVIOUS and NEXT
        ' links, after= alone gives only NEXT, otherwise no header is written.
        iStartLoc = InStr(sHTML, "<div class=" & Chr(34) & "nav-buttons" & Chr(34) & ">")
        If iStartLoc > 0 Then
            iEndLoc = InStr(iStartLoc, sHTML, "</div>")
            sNext5Pages = Mid(sHTML, iStartLoc, iEndLoc - iStartLoc)
            sNext5Pages = Replace(sNext5Pages, "&amp;", "&")
            If InStr(sNext5Pages, "before=") > 0 And InStr(sNext5Pages, "after=") > 0 Then
                iStartLoc = InStr(sNext5Pages, "http")
                ' The PREVIOUS URL runs from the first http to the quote before rel="nofollow
                ' prev"; the NEXT search then starts from that point so it finds the second link.
                iEndLoc = InStr(iStartLoc, sNext5Pages, Chr(34) & " rel=" & Chr(34) & "nofollow prev")
                srw.WriteLine("<h3><font color=" & Chr(34) & "White" & Chr(34) & ">" & sPageTitle & "&nbsp;</font><a href=" & Chr(34) & Mid(sNext5Pages, iStartLoc, iEndLoc - iStartLoc) & Chr(34) & " ><font color=" & Chr(34) & "yellow" & Chr(34) & ">PREVIOUS</font></a>&nbsp;|&nbsp;")
                iStartLoc = InStr(iEndLoc, sNext5Pages, "http")
                iEndLoc = InStr(iStartLoc, sNext5Pages, Chr(34) & " rel=" & Chr(34) & "nofollow next")
                srw.WriteLine("<a href=" & Chr(34) & Mid(sNext5Pages, iStartLoc, iEndLoc - iStartLoc) & Chr(34) & " ><font color=" & Chr(34) & "yellow" & Chr(34) & ">NEXT</font></a><font color=" & Chr(34) & "white" & Chr(34) & ">&nbsp;PAGE</font></h3>")
            ElseIf InStr(sNext5Pages, "before=") = 0 And InStr(sNext5Pages, "after=") > 0 Then
                iStartLoc = InStr(sNext5Pages, "http")
                iEndLoc = InStr(iStartLoc, sNext5Pages, Chr(34) & " rel=" & Chr(34) & "nofollow next")
                srw.WriteLine("<h3><font color=" & Chr(34) & "White" & Chr(34) & ">" & sPageTitle & "&nbsp;</font><a href=" & Chr(34) & Mid(sNext5Pages, iStartLoc, iEndLoc - iStartLoc) & Chr(34) & " ><font color=" & Chr(34) & "red" & Chr(34) & ">NEXT</font></a><font color=" & Chr(34) & "white" & Chr(34) & ">&nbsp;PAGE</font></h3>")
            End If
        End If
        srw.WriteLine("<table width=" & Chr(34) & "800px" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & ">")
        iTitleLoc = InStr(sHTML, "<p class=" & Chr(34) & "title" & Chr(34) & ">")
        Do While iTitleLoc > 0

            ' The post link is the first http after the title marker up to the next double quote,
            ' and the visible title is the text between the following > and </a>.
            iStartLoc = InStr(iTitleLoc, sHTML, "http")
            iEndLoc = InStr(iStartLoc, sHTML, Chr(34))
            sHREF = Mid(sHTML, iStartLoc, iEndLoc - iStartLoc)
            iStartLoc = InStr(iEndLoc, sHTML, ">")
            iEndLoc = InStr(iStartLoc, sHTML, "</a>")
            sNameofVideo = Mid(sHTML, iStartLoc + 1, iEndLoc - iStartLoc - 1)
            ' The title is HTML-decoded and then re-encoded, so entities already present are not
            ' double-escaped in the output.
            sNameHtml = HtmlText(System.Net.WebUtility.HtmlDecode(sNameofVideo))

            ' Titles lacking both a complete round-bracket pair and a complete square-bracket pair
            ' get no lookup: posts linking back to reddit.com are skipped, others get a plain row.
            If InStr(sNameofVideo, "(") = 0 Or InStr(sNameofVideo, ")") = 0 Then
                If InStr(sNameofVideo, "[") = 0 Or InStr(sNameofVideo, "]") = 0 Then
                    If InStr(sHREF, "reddit.com") > 0 Then GoTo 22
                    srw.WriteLine("<tr><td align=" & Chr(34) & "center" & Chr(34) & " width=" & Chr(34) & "50%" & Chr(34) & "><br><hr><br><a href=" & Chr(34) & sHREF & Chr(34) & "  target=" & Chr(34) & "_blank" & Chr(34) & " ><h4>" & sNameHtml & "</h4></a><br>")
                    srw.WriteLine("<td width=" & Chr(34) & "50%" & Chr(34) & "><p>" & "NO DESCRIPTION</p></td></tr>")
                    GoTo 22
                End If
            End If

            iStartLoc = InStr(sNameofVideo, "(")
            iEndLoc = InStr(sNameofVideo, ")")
            If iStartLoc = 0 And iEndLoc = 0 Then
                iStartLoc = InStr(sNameofVideo, "[")
                iEndLoc = InStr(sNameofVideo, "]")
            End If
            ' For "Heat (1995)" the brackets are at 6 and 11, so the year is Mid(name, 7, 4) =
            ' "1995" and the title searched is Trim(Mid(name, 1, 5)) = "Heat".
            sYear = Mid(sNameofVideo, iStartLoc + 1, iEndLoc - iStartLoc - 1)
            ' The title is HTML-decoded then URL-encoded for the t parameter and the year goes in
            ' y; the request gets only 1000 ms.
            sAPIResp = GetStringResponse("http://www.omdbapi.com?t=" & System.Net.WebUtility.UrlEncode(System.Net.WebUtility.HtmlDecode(Trim(Mid(sNameofVideo, 1, iStartLoc - 1)))) & "&y=" & sYear, 1000)
            ' A reply without a Title key, which includes "NOTFOUND" from a failed or timed-out
            ' request, gets the plain NO DESCRIPTION row.
            iAPIStart = InStr(1, sAPIResp, "Title" & Chr(34) & ":" & Chr(34))
            If iAPIStart = 0 Then
                srw.WriteLine("<tr><td align=" & Chr(34) & "center" & Chr(34) & " width=" & Chr(34) & "50%" & Chr(34) & "><br><hr><br><a href=" & Chr(34) & sHREF & Chr(34) & "  target=" & Chr(34) & "_blank" & Chr(34) & " ><h4>" & sNameHtml & "</h4></a><br>")
                srw.WriteLine("<td width=" & Chr(34) & "50%" & Chr(34) & "><p>" & "NO DESCRIPTION</p></td></tr>")
            Else
                ' Each field is read by finding Key":" and taking text up to the next quote-comma,
                ' then stripping the prefix; for example Runtime":"136 min", yields 136 min, shown
                ' as {136 min}.
                iAPIStart = InStr(1, sAPIResp, "Poster" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sPoster = Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Poster" & Chr(34) & ":" & Chr(34), "")
                If sPoster = "N/A" Then sPoster = "http://www.vidhost.example/images/play-button.jpg"
                ' Backslashes and apostrophes are percent-encoded because the poster URL is placed
                ' inside a single-quoted string in the onError script, then HTML-encoded for the
                ' double-quoted attribute.
                sPoster = HtmlText(Replace(Replace(sPoster, "\", "%5C"), "'", "%27"))
                iAPIStart = InStr(1, sAPIResp, "Runtime" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sRuntime = "{" & Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Runtime" & Chr(34) & ":" & Chr(34), "") & "}"
                iAPIStart = InStr(1, sAPIResp, "imdbID" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sImdbId = Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "imdbID" & Chr(34) & ":" & Chr(34), "")

                iAPIStart = InStr(1, sAPIResp, "Director" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sDirectedBy = "Directed by: " & Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Director" & Chr(34) & ":" & Chr(34), "")
                ' Director, writer and actor texts are cut at 125, 125 and 250 characters with "
                ' .." appended.
                If Len(sDirectedBy) > 125 Then sDirectedBy = Mid(sDirectedBy, 1, 125) & " .."
                iAPIStart = InStr(1, sAPIResp, "Writer" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sWrittenBy = "Written by: " & Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Writer" & Chr(34) & ":" & Chr(34), "")
                If Len(sWrittenBy) > 125 Then sWrittenBy = Mid(sWrittenBy, 1, 125) & " .."
                iAPIStart = InStr(1, sAPIResp, "Genre" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sGenre = "Genre: " & Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Genre" & Chr(34) & ":" & Chr(34), "")

                iAPIStart = InStr(1, sAPIResp, "Actors" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sActors = "Actors: " & Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Actors" & Chr(34) & ":" & Chr(34), "")
                If Len(sActors) > 250 Then sActors = Mid(sActors, 1, 250) & " .."
                iAPIStart = InStr(1, sAPIResp, "Plot" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sPlot = Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "Plot" & Chr(34) & ":" & Chr(34), "")
                iAPIStart = InStr(1, sAPIResp, "imdbRating" & Chr(34) & ":" & Chr(34))
                iAPIEnd = InStr(iAPIStart, sAPIResp, Chr(34) & ",")
                sImdbScore = Replace(Mid(sAPIResp, iAPIStart, iAPIEnd - iAPIStart), "imdbRating" & Chr(34) & ":" & Chr(34), "")

                ' Only a numeric rating other than N/A is shown as RATED x/10; anything else
                ' becomes NOT RATED.
                If sImdbScore <> "N/A" And IsNumeric(sImdbScore) Then sImdbScore = "<font color=" & Chr(34) & "yellow" & Chr(34) & ">RATED " & sImdbScore & "/10 (IMDB.COM)</font>" Else sImdbScore = "<font color=" & Chr(34) & "yellow" & Chr(34) & ">NOT RATED (IMDB.COM)</font>"


                srw.WriteLine("<tr><td align=" & Chr(34) & "center" & Chr(34) & " width=" & Chr(34) & "50%" & Chr(34) & "><br><hr><br><h4>" & sNameHtml & "&nbsp;" & HtmlText(sRuntime) & "</h4><br>")
                ' The image first loads from the program's poster host, named after the IMDb id
                ' with tt replaced by PS (tt0113277 becomes PS0113277.jpg). If that fails, onError
                ' switches once to the OMDb poster, and clearing onerror prevents a loop if that
                ' also fails.
                srw.WriteLine("<a href=" & Chr(34) & sHREF & Chr(34) & "  target=" & Chr(34) & "_blank" & Chr(34) & " ><img src=" & Chr(34) & "http://www.vidhost.example/images/movies/posters/" & HtmlText(Replace(sImdbId, "tt", "PS")) & ".jpg" & Chr(34) & " alt=" & Chr(34) & "Click to Watch or Record" & Chr(34) & " style=" & Chr(34) & "border:none;" & Chr(34) & " onError=" & Chr(34) & "this.onerror=null;this.src='" & sPoster & "';" & Chr(34) & " width=" & Chr(34) & "210px" & Chr(34) & " height=" & Chr(34) & "280px" & Chr(34) & " /></a>")
                iLinkLoc = InStr(sPlot, "<a href=")
                ' Plot text is cut at any embedded <a href= so only the prose before the link is
                ' shown.
                If iLinkLoc > 0 Then sPlot = Mid(sPlot, 1, iLinkLoc - 1)
                srw.WriteLine("<td width=" & Chr(34) & "50%" & Chr(34) & "><p>" & HtmlText(sPlot) & "</p>")
                srw.WriteLine("<p>" & HtmlText(sActors) & "</p>")
                srw.WriteLine("<p>" & HtmlText(sGenre) & "</p>")
                srw.WriteLine("<p>" & HtmlText(sDirectedBy) & " " & HtmlText(sWrittenBy) & "</p>")
                srw.WriteLine("<a href=" & Chr(34) & "http://www.imdb.com/title/" & HtmlText(sImdbId) & Chr(34) & " target=" & Chr(34) & "_blank" & Chr(34) & ">" & sImdbScore & "</a></td></tr>")
            End If
22:
            ' Searching from five characters past the current marker moves on to the next post;
            ' the loop ends when no further marker is found.
            iTitleLoc = InStr(iTitleLoc + 5, sHTML, "<p class=" & Chr(34) & "title" & Chr(34) & ">")
        Loop
        srw.Write("</table><br><hr><br>")
        ' The footer repeats the navigation parsing; a nav block without after= prints the
        ' end-of-content notice, while a page with no nav block gets no footer links at all.
        iStartLoc = InStr(sHTML, "<div class=" & Chr(34) & "nav-buttons" & Chr(34) & ">")
        If iStartLoc > 0 Then
            iEndLoc = InStr(iStartLoc, sHTML, "</div>")
            sNext5Pages = Mid(sHTML, iStartLoc, iEndLoc - iStartLoc)
            sNext5Pages = Replace(sNext5Pages, "&amp;", "&")
            If InStr(sNext5Pages, "before=") > 0 And InStr(sNext5Pages, "after=") > 0 Then
                iStartLoc = InStr(sNext5Pages, "http")
                iEndLoc = InStr(iStartLoc, sNext5Pages, Chr(34) & " rel=" & Chr(34) & "nofollow prev")
                srw.Write("<h3><font color=" & Chr(34) & "white" & Chr(34) & ">" & sPageTitle & "&nbsp;</font><a href=" & Chr(34) & Mid(sNext5Pages, iStartLoc, iEndLoc - iStartLoc) & Chr(34) & " ><font color=" & Chr(34) & "yellow" & Chr(34) & ">PREVIOUS</font></a>&nbsp;|&nbsp;")
                iStartLoc = InStr(iEndLoc, sNext5Pages, "http")
                iEndLoc = InStr(iStartLoc, sNext5Pages, Chr(34) & " rel=" & Chr(34) & "nofollow next")
                srw.WriteLine("<a href=" & Chr(34) & Mid(sNext5Pages, iStartLoc, iEndLoc - iStartLoc) & Chr(34) & " ><font color=" & Chr(34) & "yellow" & Chr(34) & ">NEXT</font></a></h3>")
            ElseIf InStr(sNext5Pages, "before=") = 0 And InStr(sNext5Pages, "after=") > 0 Then
                iStartLoc = InStr(sNext5Pages, "http")
                iEndLoc = InStr(iStartLoc, sNext5Pages, Chr(34) & " rel=" & Chr(34) & "nofollow next")
                srw.WriteLine("<h3><font color=" & Chr(34) & "White" & Chr(34) & ">" & sPageTitle & "&nbsp;</font><a href=" & Chr(34) & Mid(sNext5Pages, iStartLoc, iEndLoc - iStartLoc) & Chr(34) & " ><font color=" & Chr(34) & "yellow" & Chr(34) & ">NEXT</font></a></h3>")
            Else
                srw.WriteLine("<font color=" & Chr(34) & "white" & Chr(34) & ">End of Content this content selection ..</font>")
            End If
        End If

        srw.WriteLine("</body></html>")
        srw.Close()


        ' Once the page file is closed the refresh button goes back to its Reload image and
        ' tooltip.
        frmMain.btnRefresh.Image = My.Resources.Button_Reload
        frmMain.btnRefresh.ToolTipText = "Refresh"


    End Sub


    ''' <summary>
    ''' HTML-encodes &lt;, &gt;, &amp; and quotes so fetched text and URLs are written as literal
    ''' text inside elements and double-quoted attributes.
    ''' </summary>
    Private Function HtmlText(ByVal sText As String) As String
        Return System.Net.WebUtility.HtmlEncode(sText)
    End Function

    ''' <summary>
    ''' Shows the usage tip and restores frmCatch to normal size before logging the click through
    ''' eval.
    ''' </summary>
    Public Sub ShowCatchAMovie()
        On Error Resume Next
        fTip.Msg.Text = "This'Catch A Movie' TOOL will let you import your external browser links -OR- open browser links shown in this program.  Type in or Drag And Drop or Copy and Paste LINKS INTO the tool.   TIP: If a LINK is BLOCKED in the browsers of this program TO PROTECT YOU when you click it and you TRUST the link, you can Copy && Paste it into the tool and click GO to OVERIDE this SECURITY BLOCK."
        fTip.Show()
        fTip.Opacity = 1
        frmCatch.Show()
        frmCatch.WindowState = FormWindowState.Normal
        eval("Clicked Catch A Movie")
    End Sub

    ''' <summary>
    ''' Accepts only links starting with HTTP in any letter case. The prompted title, prefilled with
    ''' sTitle, ends the call when left empty or cancelled. The new anchor is appended to the
    ''' fragment stored in SITEQueue.txt, and SITEQueue.htm is rewritten in full as that fragment
    ''' wrapped in a page, so the text file is the store and the page is derived from it.
    ''' </summary>
    Public Sub AddSiteLink(ByVal sTitle As String, ByVal sLink As String)
        On Error Resume Next

        If UCase(Mid(sLink, 1, 4)) = "HTTP" Then
            sTitle = InputBox("Enter a Title to describe the Link you wish to save in The Watch List", "Save Link to Your Links", sTitle, -1, -1)
            If sTitle = "" Then Exit Sub

            Dim sQueue As String = ""
            Dim sTopHTML As String = "<html><head><meta http-equiv=" & Chr(34) & "Content-Type" & Chr(34) & " content=" & Chr(34) & "text/html; charset=utf-8" & Chr(34) & "></head><body bgColor=" & Chr(34) & "black" & Chr(34) & "><font color=" & Chr(34) & "white" & Chr(34) & ">"
            Dim sEndHTML As String = "</font></body></html>"
            Dim sFP As String
            Dim sL As StreamWriter
            Dim sHTMFP As String
            Dim sHTMF As StreamWriter

            If My.Computer.FileSystem.FileExists(DataPath() & "\SITEQueue.txt") Then
                sQueue = sResult(DataPath() & "\SITEQueue.txt")
            End If

            ' Both link and title pass through HtmlText, so quotes and angle brackets in them are
            ' written as entities.
            sQueue = sQueue & "<a href=" & Chr(34) & HtmlText(sLink) & Chr(34) & "><h4><font color=" & Chr(34) & "white" & Chr(34) & ">" & HtmlText(sTitle) & "</font></h4></a>"

            sFP = DataPath() & "\SITEQueue.txt"

            sL = New StreamWriter(sFP)
            sL.WriteLine(sQueue)
            sL.Dispose()
            sHTMFP = DataPath() & "\SITEQueue.htm"

            sHTMF = New StreamWriter(sHTMFP)
            sHTMF.WriteLine(sTopHTML & sQueue & sEndHTML)
            sHTMF.Dispose()

        Else
            MsgBox("This link cannot be saved")
        End If
    End Sub

    ''' <summary>
    ''' Normalizes a Google Drive link to its preview form and, as a side effect, sets
    ''' sGoogleDriveDL to a direct-download URL. Links containing /edit and goo.gl short links are
    ''' returned unchanged and leave sGoogleDriveDL as it was.
    ''' </summary>
    Public Function fGoogleLinks(ByVal sLink As String) As String

        Dim iLoc As Integer
        iLoc = InStr(sLink, "/edit")
        If iLoc > 0 Then
            'No need to get a preview here

        ElseIf iLoc = 0 Then

            iLoc = InStr(sLink, "/preview")
            If iLoc > 0 Then
                ' Everything from /preview on is dropped: .../file/d/ABC/preview becomes
                ' .../file/d/ABC/preview?pli=1, and the download URL replaces file/d/ with the
                ' uc?export=download query so it ends in id=ABC.
                sGoogleDriveDL = Replace(Mid(sLink, 1, iLoc - 1), "file/d/", "uc?export=download&confirm=kHTy&id=")
                sLink = Mid(sLink, 1, iLoc - 1) & "/preview?pli=1"

            ElseIf InStr(sLink, "goo.gl") <= 0 Then
                ' A trailing slash is reused so no doubled slash appears: .../file/d/ABC/ and
                ' .../file/d/ABC both become .../file/d/ABC/preview?pli=1.
                If Mid(sLink, Len(sLink), 1) = "/" Then
                    sLink = sLink & "preview?pli=1"
                Else
                    sLink = sLink & "/preview?pli=1"
                End If

                iLoc = InStr(sLink, "/preview")
                sGoogleDriveDL = Replace(Mid(sLink, 1, iLoc - 1), "file/d/", "uc?export=download&confirm=kHTy&id=")

            End If
        End If

        Return sLink
    End Function

    ''' <summary>
    ''' Writes the FEATURE_BROWSER_EMULATION value for this executable under the current user so
    ''' WebBrowser controls hosted by it render in the installed IE version's mode, creating the key
    ''' when absent.
    ''' </summary>
    Public Sub EmulateIE()

        Dim oVersionInfo As Object = FileVersionInfo.GetVersionInfo("c:\windows\system32\ieframe.dll")
        Dim BrowserKey As RegistryKey
        Dim sIEVersion As String = oVersionInfo.ProductVersion.ToString
        Dim eKey As RegistryKey
        Dim iIEVersion As Integer
        Dim sApp As String
        Dim sFileName As String

        eval("IE VERS: " & sIEVersion)


        ' Keeps the major version, the text before the first dot: 11.0.x gives 11, mapped to
        ' 11000; majors outside 7 to 11 also get 11000.
        sIEVersion = Mid(sIEVersion, 1, InStr(sIEVersion, ".") - 1)

        Select Case sIEVersion
            Case "11"
                iIEVersion = 11000

            Case "10"
                iIEVersion = 10000

            Case "9"
                iIEVersion = 9000

            Case "8"
                iIEVersion = 8000

            Case "7"
                iIEVersion = 7000
            Case Else
                iIEVersion = 11000
        End Select

        ' The value name is the running executable's file name taken from the first command-line
        ' argument, which is what the emulation key is matched against.
        sApp = System.Environment.GetCommandLineArgs(0)
        sFileName = System.IO.Path.GetFileName(sApp)
        BrowserKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION", True)
        If BrowserKey Is Nothing Then
            eKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer\Main\FeatureControl")

            BrowserKey = eKey.CreateSubKey("FEATURE_BROWSER_EMULATION")
        End If
        BrowserKey.SetValue(sFileName, iIEVersion, RegistryValueKind.DWord)


        BrowserKey.Close()
    End Sub
End Module
