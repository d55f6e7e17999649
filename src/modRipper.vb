''' <summary>
''' Scans the browser's temporary internet files for cached media and, while the record button is
''' armed, turns the first large enough file into a single capture row in frmMain.lvwCapture.
''' LoadRecentTemp tries up to five cache roots; for each, GetTempDirList fills the shared
''' FLVDirList with that root's immediate subfolders, and then ClearFLV and GetFLV run on each
''' subfolder in that order. The state of a run is held in btnRip.ForeColor: Yellow means armed and
''' waiting, Crimson means a capture was taken, and Lime means idle, which CancelRip sets. GetFLV
''' writes the module globals sExt, MinSize, saveAsName, strVideoCachePath, strSaveToPC_QUERY and
''' sLastRipCatch for later use, and FilteredName cleans names for the Windows file system.
''' </summary>
Module ModRipper
    '=============== Purpose: Steps thru the avi (temp) directories in a recusive manner
    '================================================================
    '================================================================
    '==== GLOBALS 
    '================================================================
    '================================================================
    Public sCOPY_FROM As String
    Public sCOPY_TO As String
    Public strVideoCachePath As String

    '===RIPPER VARIABLES Captured from modMain
    Public bAutoRecord As Boolean = True

    '===RIPPER VARIABLES
    Public sExt As String = ""
    ''' <summary>
    ''' Size threshold in bytes, which must be strictly exceeded before a capture. GetFLV resets it
    ''' to 500000 for every file and lowers it to 1000 for files ending in .AVI, .FLV, .MP4 or .MP3.
    ''' </summary>
    Public MinSize As Double = 500000 '500k
    ''' <summary>
    ''' Starts as a random name run through FilteredName. GetFLV later appends sExt, or swaps in the
    ''' row's short name when only the extension would remain.
    ''' </summary>
    Public saveAsName As String = FilteredName(IO.Path.GetRandomFileName)
    ''' <summary>
    ''' GetFLV sets this to "" when a capture row is created.
    ''' </summary>
    Public strSaveToPC_QUERY = "NO"

    ''' <summary>
    ''' "VQ" folder under the user's temp directory, used to build the temp-name column of a capture
    ''' row.
    ''' </summary>
    Public TmpPath As String = My.Computer.FileSystem.CombinePath(My.Computer.FileSystem.SpecialDirectories.Temp, "VQ")
    Public SpecialFolder_type As Environment.SpecialFolder = Environment.SpecialFolder.InternetCache
    ''' <summary>
    ''' Root of the browser cache; LoadRecentTemp appends a different subfolder path to it on passes
    ''' 2 to 5.
    ''' </summary>
    Public sTIF As String = Environment.GetFolderPath(SpecialFolder_type)
    Public SpecialStartup_type As Environment.SpecialFolder = Environment.SpecialFolder.Startup
    Public sSTARTUP As String = Environment.GetFolderPath(SpecialStartup_type)

    ''' <summary>
    ''' Pass 1 scans sTIF itself, and passes 2 to 5 scan known cache layouts beneath it. A Crimson
    ''' button at the top of any pass disables timNewVid and quits, so once GetFLV takes a capture,
    ''' the next pass ends the scan. A Lime button after any folder also quits. The timer is
    ''' re-enabled at the end only while the button is still Yellow, which keeps the polling going
    ''' until something is found.
    ''' </summary>
    Public Sub LoadRecentTemp()
        Dim Scanx As Integer
        Dim iPass As Integer
        Dim sTifFolder As String = sTIF & "\"

        For iPass = 1 To 5
            If frmMain.btnRip.ForeColor = Color.Crimson Then
                frmMain.timNewVid.Enabled = False : Exit Sub
            End If

            If iPass = 2 Then sTifFolder = sTIF & "\Content.IE5\"
            If iPass = 3 Then sTifFolder = sTIF & "\Low\Content.IE5\"
            If iPass = 4 Then sTifFolder = sTIF & "\IE\"
            If iPass = 5 Then sTifFolder = sTIF & "\IE\Content.IE5\"

            Try
                If My.Computer.FileSystem.DirectoryExists(sTifFolder) = True Then
                    ' When no subfolders are found, FLVDirList keeps its old contents but is not
                    ' scanned for this root.
                    If GetTempDirList(sTifFolder) > 0 Then
                        For Scanx = LBound(FLVDirList) To UBound(FLVDirList)
                            My.Application.DoEvents()
                            ' ClearFLV runs before GetFLV on the same folder. Any file whose
                            ' delete throws, for example one still held open, stays behind for
                            ' GetFLV to see.
                            ClearFLV(FLVDirList(Scanx)) '- clean up
                            GetFLV(FLVDirList(Scanx))

                            ' CancelRip turns the button Lime, and it can run during the DoEvents
                            ' calls. This check stops the scan right after that.
                            If frmMain.btnRip.ForeColor = Color.Lime Then Exit Sub
                        Next Scanx
                    End If
                End If
            Catch
                ' Any exception for this root is reported through eval, and the loop moves on to
                ' the next pass.
                eval(Err.Description & " ")
                Err.Clear()
            End Try
        Next iPass '== For iPass = 1 To 5
        '---
        If frmMain.btnRip.ForeColor = Color.Yellow Then frmMain.timNewVid.Enabled = True
    End Sub
    ''' <summary>
    ''' Written by GetTempDirList and read by LoadRecentTemp. It holds full folder paths without a
    ''' trailing backslash.
    ''' </summary>
    Public FLVDirList() As String

    ''' <summary>
    ''' Lists only the immediate subdirectories, not deeper levels, by walking the Dir search and
    ''' keeping the entries whose attributes include vbDirectory. Dir() with no argument continues
    ''' the last Dir(path) search, so no other Dir(path) call may start before this loop ends. The
    ''' return value is the count, and when it is zero FLVDirList is left untouched.
    ''' </summary>
    Function GetTempDirList(ByVal Dirpath As String) As Integer
        '=================================================================
        '== Purpose: lists the subdirectories of a temp directory
        '=================================================================
        Dim strfDir As String
        Dim NumDirs As Integer = 0
        '== Make sure the directory passed in to the routine
        '== ends with a "\" character.
        Dirpath = Trim(Dirpath)
        ' For example, "C:\Cache" becomes "C:\Cache\", so the names returned by Dir can be
        ' appended directly.
        If Mid(Dirpath, Len(Dirpath), 1) <> "\" Then Dirpath = Dirpath & "\"

        ' The mask includes hidden and system entries. Dir still returns plain files as well,
        ' which is why GetAttr is checked below.
        strfDir = Dir(Dirpath, vbDirectory Or vbHidden Or vbSystem Or vbArchive)

        While True
            My.Application.DoEvents()
            If strfDir = "" Then Exit While
            If (GetAttr(Dirpath & strfDir) And vbDirectory) = vbDirectory Then
                If strfDir <> "." And strfDir <> ".." Then
                    ' The array grows by one slot per directory, so index NumDirs is always the
                    ' new last element.
                    ReDim Preserve FLVDirList(NumDirs)
                    FLVDirList(NumDirs) = Dirpath & strfDir

                    My.Application.DoEvents()
                    NumDirs = NumDirs + 1

                End If
            End If
            Try
                strfDir = Dir()
            Catch
                Err.Clear()
            End Try
        End While
        GetTempDirList = NumDirs
    End Function

    ''' <summary>
    ''' Classifies each file in one folder by its name and, when conditions allow, adds the single
    ''' capture row. Once an extension rule matches, the name sets strROUTE, sExt, strTypeCat and
    ''' MinSize. A file with no route is skipped, a file seen during startup is deleted, and
    ''' otherwise the capture rules below apply.
    ''' </summary>
    Private Sub GetFLV(ByVal Dirpath As String)
        Dim strfDir As String
        Dim strROUTE As String = ""
        Dim CaptureItem As ListViewItem
        Dim strTypeCat As String = ""
        '== Make sure the directory passed in to the routine
        '== ends with a "\" character.
        Dirpath = Trim(Dirpath)
        If Mid(Dirpath, Len(Dirpath), 1) <> "\" Then Dirpath = Dirpath & "\"
        strfDir = Dir(Dirpath, vbDirectory Or vbHidden Or vbSystem Or vbArchive)
        While True
            My.Application.DoEvents()
            ' The scan ends at an empty name or at an entry that is gone; directories are passed over
            ' below.
            If strfDir = "" Or Not (My.Computer.FileSystem.FileExists(Dirpath & strfDir) Or My.Computer.FileSystem.DirectoryExists(Dirpath & strfDir)) Then Exit While
            strROUTE = ""
            If (GetAttr(Dirpath & strfDir) And vbDirectory) <> vbDirectory Then
                My.Application.DoEvents()
                ' The reset is needed because the previous file may have lowered the threshold to
                ' 1000.
                MinSize = 500000 '== 500000
                ' The test covers the whole path, including the folder. Under this branch an
                ' extension counts if it appears anywhere in the path, and a file name without a
                ' dot is treated as FLV. A name that has a dot but none of these extensions gets
                ' no route, and the suffix rules below are not tried for it.
                If InStr(UCase(Dirpath & strfDir), "VIDEOPLAYBACK") > 0 Then
                    '=================================================
                    '== Get Any Video Found with search value VideoPlayback.flv
                    '=================================================
                    If InStr(UCase(Dirpath & strfDir), ".MP4") > 0 Then ''== Google stuff 
                        strROUTE = "Google MP4"
                        sExt = ".MP4"
                        strTypeCat = "Google MP4 Type"
                    ElseIf InStr(UCase(Dirpath & strfDir), ".FLV") > 0 Then ''== Google stuff 
                        strROUTE = "Google FLV"
                        sExt = ".FLV"
                        strTypeCat = "Google FLV Type"
                    ElseIf InStr(UCase(Dirpath & strfDir), ".AVI") > 0 Then ''== Google stuff 
                        strROUTE = "Google AVI"
                        sExt = ".AVI"
                        strTypeCat = "Google AVI Type"
                    ElseIf InStr(UCase(strfDir), ".") = 0 Then
                        strROUTE = "Tmp YTNM FLV "
                        sExt = ".FLV"
                        strTypeCat = "YouTube FLV Type"
                    End If
                ElseIf Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".AVI" Then
                    '=================================================
                    '== Get Any Other AVI
                    '=================================================
                    strROUTE = "Tmp AVI "
                    strTypeCat = "AVI Type"
                    sExt = ".AVI"
                    MinSize = 1000 ' 1,000 bytes
                ElseIf Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".FLV" Then
                    '=================================================
                    '== Get Any Other FLV YouTube
                    '=================================================
                    strROUTE = "Tmp FLV "
                    strTypeCat = "FLV Type"
                    sExt = ".FLV"
                    MinSize = 1000 ' 1,000 bytes
                ElseIf Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".MP4" Then
                    '=================================================
                    '== Get Any Other MP4 YouTube
                    '=================================================
                    strROUTE = "Tmp MP4 "
                    sExt = ".MP4"
                    strTypeCat = "MP4 Type"
                    MinSize = 1000  ' 1,000 bytes
                    '=================================================
                    '== Get Any Other SWF YouTube
                    '=================================================
                ElseIf Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".SWF" Then
                    strROUTE = "Tmp SWF "
                    sExt = ".SWF"
                    strTypeCat = "SWF Type"
                    ' SWF files keep the 500000-byte threshold.
                    MinSize = 500000  ' 500,000 bytes
                    '=================================================
                    '== Get Any MP3
                    '=================================================
                ElseIf Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".MP3" Then
                    strROUTE = "Tmp MP3 "
                    sExt = ".MP3"
                    strTypeCat = "MP3 Type"
                    MinSize = 1000  ' 1,000 bytes
                End If
                '=================================================
                '== RIPPER SUB Automatically starts record
                '=================================================
                If Not strROUTE = "" Then
                    ' Takes the eight characters before the trailing backslash. For example,
                    ' Dirpath "...\AB12CD34\" with the file "v.flv" gives "AB12CD34 v.flv".
                    Dim tmpName As String = Mid(Right(Dirpath, 9), 1, 8) & " " & strfDir
                    ''---- YOU FOUND AN INCOMPLETE VIDEO RECORDING
                    If bStartUp Then
                        '--- clean up Garbage files
                        If My.Computer.FileSystem.FileExists(Dirpath & strfDir) = True Then
                            Try
                                Kill(Dirpath & strfDir) '== TRY AGAIN
                            Catch
                                Err.Clear()
                            End Try
                        End If

                    ElseIf frmMain.lvwCapture.Items.Count = 0 And Not sLastRipCatch = Dirpath & strfDir AndAlso My.Computer.FileSystem.FileExists(Dirpath & strfDir) Then '--- IF A newdestination was assigned with Yoo Tube LOCATE the video
                        '-----AUTOVIDEOCATCHUP
                        eval("Video to record FOUND")
                        ' The file must be strictly larger than MinSize, and the button must be
                        ' armed Yellow.
                        If My.Computer.FileSystem.GetFileInfo(Dirpath & strfDir).Length > MinSize And frmMain.btnRip.ForeColor = Color.Yellow Then  '---recording not started  (MinSize) 500,000 bytes is justification to capture Is the file size of the captured movie > the minimum size
                            ' Column order matters. Sub-item 5 is tmpName, 6 is the cache path
                            ' that CancelRip deletes, 8 is the temp path under TmpPath, and 9 is
                            ' the bare file name.
                            CaptureItem = frmMain.lvwCapture.Items.Add(strROUTE & tmpName)
                            CaptureItem.SubItems.Add(0)
                            CaptureItem.SubItems.Add("New Video Detected")
                            CaptureItem.SubItems.Add("STARTING CAPTURE - Please Wait")                '' human interpretable
                            ' For example, a length of 1234567 is shown as "1,234,567".
                            CaptureItem.SubItems.Add(Format(FileLen(Dirpath & strfDir), "###,###,###")) 'Movie File Size - file will get larger but wait ' ONCE YOU HAVE TO BEGIN SAVE file size will not increase
                            CaptureItem.SubItems.Add(tmpName)
                            CaptureItem.SubItems.Add(Dirpath & strfDir) ' Hope that the next time you startup or shutdown the computer or refresh the page enough time hasgone to load the movie completely
                            CaptureItem.SubItems.Add(5) ' tells you whehter sour YOuTube or not 
                            CaptureItem.SubItems.Add(TmpPath & "\" & strROUTE & tmpName) 'temp name - Don't want to mix names to users' file system names 
                            CaptureItem.SubItems.Add(strfDir) 'Is is a Flash Player Video

                            ' If saveAsName is nothing but the extension, the row's short name is
                            ' used instead.
                            If Trim(saveAsName) = sExt Then saveAsName = CaptureItem.SubItems(5).Text
                            saveAsName = FilteredName(saveAsName)

                            strVideoCachePath = Dirpath & strfDir
                            strSaveToPC_QUERY = ""

                            ' The comparison is upper-cased, so "clip.flv" is kept as is while
                            ' "clip" becomes "clip.FLV".
                            If Not (InStr(UCase(saveAsName), UCase(sExt)) > 0) Then saveAsName = saveAsName & sExt
                            If Trim(saveAsName) = sExt Then saveAsName = CaptureItem.SubItems(5).Text
                            saveAsName = FilteredName(saveAsName)

                            ' When both streamer forms are showing, the name is handed to them and
                            ' the row is dropped through CancelRip, which also deletes the cache
                            ' file in column 6. The button ends Lime rather than Crimson.
                            If frmStreamer.Visible = True And frmNewVid.Visible = True Then
                                frmStreamer.saveas1.Visible = True
                                frmStreamer.saveas1.Text = saveAsName
                                frmNewVid.Opacity = 1
                                frmNewVid.lblAction.Text = UCase(sExt) & " Active Video Stream was Detected"
                                CancelRip()
                                sLastRipCatch = "" '= dont enable playback
                                frmNewVid.NewVidSaveAs.Text = saveAsName
                                frmMain.pnlVideoStream.Enabled = False
                                Exit Sub
                            End If

                            ' The path is remembered for the duplicate check. Crimson then stops
                            ' LoadRecentTemp on its next pass and makes bIsRipping ask before
                            ' cancelling.
                            sLastRipCatch = Dirpath & strfDir
                            frmMain.lvwCapture.Items(0).Text = saveAsName
                            frmMain.btnRip.ForeColor = Color.Crimson
                        End If
                    End If
                End If
            End If
            Try
                strfDir = Dir()
            Catch
                Err.Clear()
                ' A failing Dir() ends this folder's scan.
                Exit While 'cancelled video download
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Deletes the matching files in one folder only. A file matches when its name contains
    ''' VIDEOPLAYBACK or GET_VIDEO, is exactly 35 characters long, contains ".caml"
    ''' (case-sensitive), or ends in one of the listed extensions. Delete failures are ignored.
    ''' </summary>
    Private Sub ClearFLV(ByVal Dirpath As String)
        Dim strfDir As String
        '== Make sure the directory passed in to the routine
        '== ends with a "\" character.
        Dirpath = Trim(Dirpath)
        If Mid(Dirpath, Len(Dirpath), 1) <> "\" Then Dirpath = Dirpath & "\"
        strfDir = Dir(Dirpath, vbArchive Or vbHidden Or vbSystem Or vbDirectory)
        While True
            My.Application.DoEvents()
            If strfDir = "" Or Not (My.Computer.FileSystem.FileExists(Dirpath & strfDir) Or My.Computer.FileSystem.DirectoryExists(Dirpath & strfDir)) Then Exit While
            If (GetAttr(Dirpath & strfDir) And vbDirectory) <> vbDirectory Then
                If InStr(UCase(strfDir), "VIDEOPLAYBACK") > 0 Or InStr(1, UCase(strfDir), "GET_VIDEO") > 0 Or Len(strfDir) = 35 Or InStr(strfDir, ".caml") > 0 Or _
                                Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".FLV" _
                Or Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".AVI" _
                Or Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".MP4" _
                Or Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".SWF" _
                Or Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".DAT" _
                Or Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".M4A" _
                Or Mid(UCase(Dirpath & strfDir), Len(Dirpath & strfDir) - 3, 4) = ".MP3" Then
                    Try '== you could be in the file while quiirting
                        My.Computer.FileSystem.DeleteFile(Dirpath & strfDir)
                    Catch
                        Err.Clear()
                    End Try
                End If
            End If
            Try
                strfDir = Dir()
            Catch
                Err.Clear()
                Exit While
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Resets the capture state: the cache file named in column 6 is deleted, the list is cleared,
    ''' the counter is zeroed, the timer is stopped and the button is set Lime. With On Error Resume
    ''' Next, an empty list makes the Kill fail silently and the rest of the reset still runs.
    ''' </summary>
    Public Sub CancelRip()
        With frmMain
            On Error Resume Next
            Kill(.lvwCapture.Items(0).SubItems(6).Text)
            .lvwCapture.Items.Clear()
            iLoadRecentTempCnt = 0
            .timNewVid.Enabled = False
            .btnRip.ForeColor = Color.Lime
            .btnRip.Text = "RECORD"
            .lblRecStatus.Visible = False
            .saveas1.Visible = False
        End With
        With frmStreamer
            If .Visible Then
                ' The prompt label is shown again only when it still holds this exact text and
                ' frmNewVid is hidden.
                If .lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM" And Not frmNewVid.Visible Then
                    .lblRecStatus.Visible = True
                    .lblRecStatus.ToolTipText = ""
                Else
                    .lblRecStatus.Visible = False
                End If
                .saveas1.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Decodes two HTML entities and then drops every character in the filter set, including the
    ''' apostrophe. For example, "A &amp;amp; B: C?" becomes "A and B: C?" and then "A and B C". The
    ''' result is trimmed.
    ''' </summary>
    Function FilteredName(ByVal FileName As String) As String
        Dim sChar As String
        Dim I As Integer
        Dim sFiltered As String = ""
        '-- THIS FUNCTION FILTERS FILES IN THE WINDOWS SYSTEM
        '--- FIRST REPLACE ESCAPE CHARACTERS
        FileName = Replace(FileName, "&amp;", "and") '--&
        FileName = Replace(FileName, "&quot;", "") '---'

        '-- SECONDARY FILTER INPUT SO WINDOWS WON't EAT YOUR FILE
        '\/:*?"<>|
        For I = 1 To Len(FileName)
            If InStr("/\:*?""<>|'", Mid(FileName, I, 1)) > 0 Then
                sChar = ""
            Else
                sChar = Mid(FileName, I, 1)
            End If
            sFiltered = sFiltered & sChar
        Next I
        Return Trim(sFiltered)
        '--
    End Function

    ''' <summary>
    ''' Returns the index of the first item whose text equals tmpName. When nothing matches, the For
    ''' variable ends at Items.Count, so an empty list returns 0.
    ''' </summary>
    Private Function getIndex(ByVal tmpName As String) As Integer
        Dim I As Integer
        With frmMain.lvwCapture
            For I = 0 To .Items.Count - 1
                If .Items(I).Text = tmpName Then Exit For
            Next
        End With
        getIndex = I
    End Function

    ''' <summary>
    ''' Asks the local service on port 4001 for the video id, appended unescaped, and returns the
    ''' response's ContentLength, which is -1 when the header is absent. Any exception returns 0.
    ''' </summary>
    Function MegaMedia_VideoSize(ByVal Link As String) As Long

        Dim myHttpWebRequest As System.Net.HttpWebRequest
        Dim myHttpWebResponse As System.Net.HttpWebResponse
        Dim ContentLength As Long

        Try
            myHttpWebRequest = System.Net.HttpWebRequest.Create("http://127.0.0.1:4001/megavideo/megavideo.caml?videoid=" & Link & "")
            myHttpWebResponse = myHttpWebRequest.GetResponse()
            ContentLength = myHttpWebResponse.ContentLength
            myHttpWebResponse.Close()

            Return ContentLength
        Catch ex As Exception
            MegaMedia_VideoSize = 0
            Err.Clear()
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when a capture is running (Crimson) and the user answers No. When nothing
    ''' is running it returns False without asking, and a Yes answer cancels the capture and also
    ''' returns False.
    ''' </summary>
    Function bIsRipping() As Boolean
        bIsRipping = False
        If frmMain.btnRip.ForeColor = Color.Crimson Then
            My.Computer.Audio.Play(DataPath() & "/SupportFiles/sure.wav")
            If MsgBox("WARNING: This action WILL CANCEL YOUR RECORDING IN PROGRESS." & vbCrLf & vbCrLf & "YES - DO WHAT I REQUESTED." & vbCrLf & vbCrLf & "NO - DON'T UPSET MY RECORDING.", vbYesNo, "Recording  " & saveAsName) = MsgBoxResult.Yes Then
                bIsRipping = False
                My.Computer.Audio.Play(DataPath() & "/SupportFiles/YES.wav")
                CancelRip()
            Else
                My.Computer.Audio.Play(DataPath() & "/SupportFiles/noproblemo.wav")
                bIsRipping = True
            End If
        End If
    End Function

    Sub ShutOFFYouTube()
        With frmMain
            ' Only a page loaded from this background path is replaced with the STOPPED page; any
            ' other page is left alone.
            If InStr(.brwYouTube.Url.ToString, "Roaming/braneDor Utilities/BackGround/") > 0 Then
                .brwYouTube.Navigate(DataPath() & "\SupportFiles\STOPPED.htm")
                eval("TURNED OFF BACKGROUND MUSIC - LOADING STREAMER RECORDER")
            End If
        End With
    End Sub

End Module
