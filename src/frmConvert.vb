' Converts one media file, or every file in a chosen folder, by running ffmpeg.exe in the
' background and copying each result into DefaultStorage\CONVERTED_MEDIA. The start button looks
' up ffmpeg arguments and an output extension for the chosen type into the shared ConATTR and
' ConEXT. convert then copies the source to a short working name under DataPath\SupportFiles,
' makes that the current directory and launches ffmpeg hidden. timConvert polls on each tick, and
' once no ffmpeg process remains or a cancel is flagged it copies the output, runs FFMPEG_CLEANUP
' and either starts the next folder file or resets the controls. Steps share state through
' variables such as sJustFilename, aDirFiles and bConvertFolder and through the current directory,
' so GetFFMpegParams must run before convert, and the timer relies on the directory that convert
' set.
Imports System.IO


Public Class frmConvert

    ''' <summary>
    ''' Negated position of the last mouse-down inside the form, added to the screen cursor position
    ''' while dragging so the form moves with the cursor.
    ''' </summary>
    Dim mouse_offset As System.Drawing.Point

    Public Sub New()
        InitializeComponent()
        ' Wired here rather than with Handles; only the form's own surface starts a drag, not its
        ' child controls.
        AddHandler Me.MouseDown, AddressOf frmConvert_MouseDown
    End Sub

#Region "BUTTON OPERATIONS"
    ''' <summary>
    ''' Opens the output folder in the shell, or tells the user nothing has been converted when the
    ''' folder does not exist yet.
    ''' </summary>
    Private Sub btnShowConvertedFiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowConvertedFiles.Click
        Try
            If My.Computer.FileSystem.DirectoryExists(DefaultStorage & "\CONVERTED_MEDIA") Then
                Process.Start(DefaultStorage & "\CONVERTED_MEDIA")
            Else
                MsgBox("You have not converted any files as yet.")
            End If
        Catch
            MsgBox("Error: " & Err.Description)
            eval("ERROR: CANNOT BRING UP EXPLORER TO SHOW ALL MEDIA FILES")
        End Try
    End Sub

    ''' <summary>
    ''' Restores frmMain before minimizing this form so the main window is not left hidden.
    ''' </summary>
    Private Sub btnMinimize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMinimize.Click
        On Error Resume Next
        frmMain.WindowState = FormWindowState.Normal
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Restores frmMain so closing the converter returns the user to a visible main window.
    ''' </summary>
    Private Sub btnExitPlayer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExitPlayer.Click
        On Error Resume Next
        frmMain.WindowState = FormWindowState.Normal
        Me.Close()
    End Sub

    Private Sub frmConvert_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Applies CustomProfessionalRenderer to the title strip when the form loads.
        TS_ConvertTitle.Renderer = New CustomProfessionalRenderer
    End Sub


    Private Sub frmConvert_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A click at (10, 20) inside the form stores (-10, -20) for the move handler.
        mouse_offset = New Point(-e.X, -e.Y)
    End Sub

    ''' <summary>
    ''' Dragging with the left button: with the stored offset (-10, -20) and the cursor at screen
    ''' (300, 400), Location becomes (290, 380), keeping the grabbed point under the cursor.
    ''' </summary>
    Private Sub frmConvert_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mouse_pos As System.Drawing.Point = MousePosition
            mouse_pos.Offset(mouse_offset.X, mouse_offset.Y)
            Location = mouse_pos
        End If
    End Sub


    Private Sub TS_SELECT_FILE_TO_CONVERT_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TS_SELECT_FILE_TO_CONVERT_button.Click
        Try
            ' Clearing the name first means a dialog closed without a choice leaves "" and fails
            ' the check below.
            OpenMedia.FileName = ""
            OpenMedia.InitialDirectory = DefaultStorage
            OpenMedia.Filter = "*.*|*.*"
            If OpenMedia.ShowDialog() = Windows.Forms.DialogResult.OK And OpenMedia.FileName <> "" Then
                ' Opens and closes the stream at once, so a file that cannot be read throws here
                ' and reaches the Catch before anything is stored.
                OpenMedia.OpenFile().Close()
                ' Sets both shared names that convert and the timer read; the label shows only the
                ' short name.
                sJustFilename = Path.GetFileName(OpenMedia.FileName)
                sFileWithPathname = OpenMedia.FileName
                TS_FILENAME_TO_CONVERT_label.Text = sJustFilename
            End If
        Catch
            MsgBox("Error opening file: " & OpenMedia.FileName, , "File Conversion")
            eval("ERROR: " & Err.Description & " - File Conversion OPENING FILE.")
            Err.Clear()
        End Try

    End Sub

    Private Sub TS_SELECT_FOLDER_TO_CONVERT_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TS_SELECT_FOLDER_TO_CONVERT_Button.Click
        Try
            ' Reset drops any earlier setting before the start folder is set to Desktop.
            FolderBrowser.Reset()
            FolderBrowser.SelectedPath = Desktop
            FolderBrowser.Description = "Select folder name containing the media (video/audio ONLY) you wish to convert. "
            FolderBrowser.ShowNewFolderButton = False
            Dim result As DialogResult = FolderBrowser.ShowDialog()
            If result = Windows.Forms.DialogResult.OK And FolderBrowser.SelectedPath <> "" Then
                ' GetFiles lists only the files at the top level of the folder, not subfolders;
                ' the array is the batch that the timer walks through by index.
                aDirFiles = My.Computer.FileSystem.GetDirectoryInfo(FolderBrowser.SelectedPath).GetFiles().ToArray()
                ' An empty folder makes aDirFiles(0) throw, which lands in the Catch below. UBound
                ' + 1 is the file count, e.g. 5 files give "1 of 5".
                TS_FILENAME_TO_CONVERT_label.Text = "1 of " & (UBound(aDirFiles, 1) + 1).ToString & " " & aDirFiles(0).ToString
            End If
        Catch
            MsgBox("Error opening folder: " & FolderBrowser.SelectedPath, , "File Conversion")
            eval("ERROR: " & Err.Description & " - File Conversion OPENING folder.")
            Err.Clear()
        End Try
    End Sub

#End Region

#Region "CONVERSION PROCESS"

    ''' <summary>
    ''' Refuses to start while the label still shows the exact prompt text written by InitForSingle
    ''' and InitForBatch, which means no file or folder has been chosen.
    ''' </summary>
    Private Sub TS_START_CONVERSION_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TS_START_CONVERSION_button.Click
        On Error Resume Next
        If TS_FILENAME_TO_CONVERT_label.Text = "!!! CLICK the 'Single' or  'Folder(Batch)' button to start." Then
            MsgBox("No Single File or Folder of Files selected to be converted !!")
        Else
            ConATTR = ""
            ConEXT = ""
            ' Fills the shared ConATTR and ConEXT from the chosen type; both are blanked first so
            ' no value from an earlier run survives.
            GetFFMpegParams(TS_CONVERT_FILE_TO_combobox.Text)
            ' "NOT DEFINED" is the Case Else result for any combobox text that GetFFMpegParams
            ' does not list.
            If ConATTR = "NOT DEFINED" Then
                MsgBox("Conversion Extension Type is undefined - please [Select NEW File Type]")
                Exit Sub
            End If

            ' Clears any cancel left over from an earlier run, before a cancel of this run can come.
            bUserClickedCancel = False
            ' Hides the selection controls and shows Cancel for the whole run; InitForSingle or
            ' InitForBatch brings them back when it ends.
            btnConvertSingle.Enabled = False
            btnConvertBatch.Enabled = False
            TS_SELECT_FILE_TO_CONVERT_button.Visible = False
            TS_SELECT_FOLDER_TO_CONVERT_Button.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            TS_CONVERT_FILE_TO_combobox.Visible = False
            TS_START_CONVERSION_button.ForeColor = Color.White
            TS_START_CONVERSION_button.BackColor = Color.Black
            TS_START_CONVERSION_button.Visible = False
            TS_CANCEL_FILE_CONVERSION.Visible = True

            ' Lets the changed controls repaint before convert blocks the UI thread with a file
            ' copy.
            My.Application.DoEvents()

            ' A batch always begins with the first file of the folder, with its path rebuilt from
            ' the selected folder and the file name; the timer's ix then moves on from 0.
            If bConvertFolder = True Then
                sJustFilename = aDirFiles(0).Name
                sFileWithPathname = FolderBrowser.SelectedPath & "\" & sJustFilename
                TS_FILENAME_TO_CONVERT_label.Text = sJustFilename
                convert()
            Else
                convert()
            End If
        End If
    End Sub

#End Region

#Region "TIMERS AND CONTROLS"

    ''' <summary>
    ''' Puts the form back into single-file mode after a run, restoring the controls hidden at start
    ''' and resetting the label to the prompt that the start button checks for.
    ''' </summary>
    Private Sub InitForSingle()
        On Error Resume Next
        TS_SELECT_FILE_TO_CONVERT_button.Visible = True
        TS_SELECT_FOLDER_TO_CONVERT_Button.Visible = False
        Label13.Visible = True
        Label14.Visible = True
        TS_CONVERT_FILE_TO_combobox.Visible = True
        TS_START_CONVERSION_button.Visible = True
        TS_CANCEL_FILE_CONVERSION.Visible = False
        bConvertFolder = False
        btnConvertSingle.Enabled = True
        btnConvertBatch.Enabled = True
        TS_FILENAME_TO_CONVERT_label.Visible = True
        TS_FILENAME_TO_CONVERT_label.ForeColor = Color.White
        TS_FILENAME_TO_CONVERT_label.Text = "!!! CLICK the 'Single' or  'Folder(Batch)' button to start."
    End Sub

    ''' <summary>
    ''' Batch counterpart of InitForSingle; it shows the folder button instead of the file button
    ''' and keeps folder mode set.
    ''' </summary>
    Private Sub InitForBatch()
        On Error Resume Next
        TS_SELECT_FILE_TO_CONVERT_button.Visible = False
        TS_SELECT_FOLDER_TO_CONVERT_Button.Visible = True
        Label13.Visible = True
        Label14.Visible = True
        TS_CONVERT_FILE_TO_combobox.Visible = True
        TS_START_CONVERSION_button.Visible = True
        TS_CANCEL_FILE_CONVERSION.Visible = False
        bConvertFolder = True
        btnConvertSingle.Enabled = True
        btnConvertBatch.Enabled = True
        TS_FILENAME_TO_CONVERT_label.Visible = True
        TS_FILENAME_TO_CONVERT_label.Text = "!!! CLICK the 'Single' or  'Folder(Batch)' button to start."
    End Sub


    ''' <summary>
    ''' Runs every 1000 ms. SecondCnt therefore counts seconds, e.g. 75 shows as "1:15". Seconds are
    ''' not zero-padded, so 65 shows as "1:5".
    ''' </summary>
    Private Sub timConvert_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timConvert.Tick
        On Error Resume Next
        Dim aFFmpegProcesses() As Process
        ' Last four characters of the name prefixed with "x": "clip.avi" gives "x.avi", which
        ' matches the working copy made by convert.
        Dim sWorkingName = "x" & Mid(sJustFilename, Len(sJustFilename) - 3, 4)
        SecondCnt += 1
        ' Static, so the index of the current batch file survives between ticks and between runs;
        ' it is set back to 0 only when a batch ends or is canceled.
        Static ix As Integer
        ' The timer stays off while this tick runs its copies and dialogs, so ticks cannot stack
        ' up; it is switched back on at the end only while ffmpeg is still running.
        timConvert.Enabled = False

        If bConvertFolder = True Then
            ' ix + 1 gives a one-based position, so the third of five files shows "3 of 5".
            TS_FILENAME_TO_CONVERT_label.Text = (ix + 1).ToString & " of " & (UBound(aDirFiles, 1) + 1).ToString & " - Timer: " & Int(SecondCnt / 60).ToString & ":" & (SecondCnt - Int(SecondCnt / 60) * 60).ToString & " - FILE: " & aDirFiles(ix).ToString
        Else
            TS_FILENAME_TO_CONVERT_label.Text = "Timer: " & (Int(SecondCnt / 60)).ToString() & ":" & (SecondCnt - Int(SecondCnt / 60) * 60).ToString() & " - FILE: " & sJustFilename
        End If

        ' Relative path, resolved against SupportFiles, the current directory that convert set, so
        ' the sizes appear only once ffmpeg has begun writing output.
        If My.Computer.FileSystem.FileExists(sWorkingName & "_out." & ConEXT) Then
            ShowSizes()
        End If

        ' Any process named ffmpeg counts as still converting, not only the one this form started.
        aFFmpegProcesses = System.Diagnostics.Process.GetProcessesByName("ffmpeg") ' Make Handle Available
        aFFmpegProcesses = System.Diagnostics.Process.GetProcessesByName("ffmpeg") ' Make Handle Available
        ' bConverting is true between ticks while ffmpeg runs and false once this tick begins to
        ' finish the run.
        bConverting = True
        ' Finishes the file when ffmpeg has exited or the user pressed Cancel; otherwise the timer
        ' is re-armed below.
        If aFFmpegProcesses.Length = 0 Or bUserClickedCancel Then
            bConverting = False
            timConvert.Enabled = False
            TS_FILENAME_TO_CONVERT_label.Text = "Finalizing .."

            If Not bUserClickedCancel Then

                ' With no output file the conversion is taken as failed; the form shows a notice
                ' and closes rather than going on to later files.
                If My.Computer.FileSystem.FileExists(sWorkingName & "_out." & ConEXT) Then
                    ' Keeps the full original name before the suffix, so "clip.avi" converted to
                    ' MP3 lands as "clip.avi_out.mp3"; an existing file of that name is
                    ' overwritten.
                    My.Computer.FileSystem.CopyFile(sWorkingName & "_out." & ConEXT, DefaultStorage & "\CONVERTED_MEDIA\" & sJustFilename & "_out." & ConEXT, True)
                Else
                    timConvert.Enabled = False
                    frmNOTES.lblHelpTitle.Text = "UN-RECOVERABLE ERROR"
                    frmNOTES.lblHelpNotes.Text = "Could not convert " & sJustFilename & vbNewLine & vbNewLine & "PLEASE RE-START THE FILE CONVERTER !"
                    Beep()
                    frmNOTES.ShowDialog()
                    frmMain.WindowState = FormWindowState.Normal
                    Me.Close()
                End If
            End If
            ' The one cleanup of every ending: after the copy above, because cleanup deletes the
            ' working output file, and before a batch moves on to the next file's name.
            FFMPEG_CLEANUP()
            ' Stops here when the error branch above has closed and disposed the form, so no batch
            ' step or reset touches it.
            If IsDisposed Then Exit Sub

            If bConvertFolder Then
                ' More files remain while ix is below the last index; with 5 files UBound is 4, so
                ' ix runs from 0 to 4.
                If ix < UBound(aDirFiles, 1) Then
                    ix += 1
                    ' Sets the directory back to DataPath before the next file; convert then
                    ' switches it to SupportFiles again.
                    ChDir(DataPath)
                    sJustFilename = aDirFiles(ix).Name
                    sFileWithPathname = FolderBrowser.SelectedPath & "\" & sJustFilename
                    TS_FILENAME_TO_CONVERT_label.Text = (ix + 1).ToString & " of " & (UBound(aDirFiles, 1) + 1).ToString & " - Timer: " & Int(SecondCnt / 60).ToString & ":" & (SecondCnt - Int(SecondCnt / 60) * 60).ToString & " - FILE: " & aDirFiles(ix).ToString
                    ' A cancel on a file that is not the last still advances ix, but then resets
                    ' the batch instead of converting the next file.
                    If Not bUserClickedCancel Then
                        convert()
                    Else
                        MsgBox("Folder Conversion Canceled")
                        ix = 0
                        HideSizes()
                        InitForBatch()
                    End If
                Else
                    ' End of the folder: opens the output folder and resets for another batch. A
                    ' cancel on the last file also comes here, so it shows the folder instead of
                    ' the cancel message.
                    If My.Computer.FileSystem.DirectoryExists(DefaultStorage & "\CONVERTED_MEDIA") Then
                        Process.Start(DefaultStorage & "\CONVERTED_MEDIA")
                    End If
                    ix = 0
                    HideSizes()
                    InitForBatch()
                End If
            Else
                ' Single file: opens the output folder on success, or reports the cancel; either
                ' way the form returns to single-file mode.
                If Not bUserClickedCancel Then
                    Process.Start(DefaultStorage & "\CONVERTED_MEDIA")
                    eval("File Conversion Completed")
                Else
                    MsgBox("Conversion CANCELLED !!", MsgBoxStyle.Exclamation)
                    eval("File Conversion CANCELLED")
                End If
                HideSizes()
                InitForSingle()
            End If
        Else
            ' ffmpeg is still running and no cancel has been flagged, so polling goes on.
            timConvert.Enabled = True
        End If
    End Sub

#End Region

#Region "CONVERT PROCESS"

    ''' <summary>
    ''' Starts one ffmpeg run for the current sJustFilename and sFileWithPathname using ConATTR and
    ''' ConEXT, then hands over to timConvert. When any ffmpeg process is already running it does
    ''' nothing, and the timer is not started.
    ''' </summary>
    Private Sub convert()
        Dim aFFmpegProcesses() As Process
        aFFmpegProcesses = System.Diagnostics.Process.GetProcessesByName("ffmpeg") ' Make Handle Available
        If aFFmpegProcesses.Length = 0 Then
            Try
                TS_FILENAME_TO_CONVERT_label.Text = "Please Wait .."
                My.Application.DoEvents()
                Dim Converter As New Process
                ' A name shorter than four characters makes Mid throw here, which lands in the
                ' Catch.
                Dim sWorkingName = "x" & Mid(sJustFilename, Len(sJustFilename) - 3, 4)
                My.Application.DoEvents()
                TS_FILENAME_TO_CONVERT_label.Text = sJustFilename
                ' Works on a copy, so the user's original file is never given to ffmpeg; every
                ' source with the same last four characters reuses one working name, overwritten
                ' each time.
                My.Computer.FileSystem.CopyFile(sFileWithPathname, DataPath() & "\SupportFiles\" & sWorkingName, True)
                ' The relative names in the ffmpeg arguments, and later the timer's output check,
                ' resolve against this directory.
                ChDir(DataPath() & "\SupportFiles")
                Converter.StartInfo.FileName = "ffmpeg.exe"
                ' For "clip.avi" to MP3 this builds: -i "x.avi" <MP3 params> -y "x.avi_out.mp3";
                ' -y lets ffmpeg overwrite an old output without asking.
                Converter.StartInfo.Arguments = "-i """ & sWorkingName & """ " & ConATTR & " -y """ & sWorkingName & "_out." & ConEXT & """"

                Converter.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                Converter.StartInfo.CreateNoWindow = True
                Converter.Start()

                sConvertedMedia = sWorkingName & "_out." & ConEXT

                ' The timer adds one before it displays, so the first tick shows "0:2".
                SecondCnt = 1
                timConvert.Enabled = True
            Catch
                MsgBox("CONVERSION ERROR: " & Err.Description & vbNewLine & vbNewLine & "Converter cannot continue - Please clear the cause of the error or try another file.", MsgBoxStyle.Critical, "ERROR CONVERTING")
                eval("SUB CONVERT ERROR: " & Err.Description)
                Err.Clear()
                ' Marking the run as canceled before closing keeps any pending timer logic from
                ' treating it as a success.
                bUserClickedCancel = True
                frmMain.WindowState = FormWindowState.Normal
                Me.Close()
            End Try
        End If
    End Sub

#End Region

#Region "MOUSE MOVEMENTS AND CLICKS"

    Private Sub TS_SELECT_FILE_TO_CONVERT_button_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles TS_SELECT_FILE_TO_CONVERT_button.MouseEnter
        On Error Resume Next
        TS_SELECT_FILE_TO_CONVERT_button.ForeColor = Color.Black
        TS_SELECT_FILE_TO_CONVERT_button.BackColor = Color.Gold
    End Sub
    Private Sub TS_SELECT_FILE_TO_CONVERT_button_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles TS_SELECT_FILE_TO_CONVERT_button.MouseLeave
        On Error Resume Next
        TS_SELECT_FILE_TO_CONVERT_button.ForeColor = Color.White
        TS_SELECT_FILE_TO_CONVERT_button.BackColor = Color.Black
    End Sub

    Private Sub Label13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label13.Click
        ' Clicking the label hides it; the Init methods make it visible again.
        Label13.Visible = False
    End Sub

    ''' <summary>
    ''' Hover highlight: gold while the pointer is over the button, back to white on black on leave.
    ''' </summary>
    Private Sub TS_START_CONVERSION_button_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles TS_START_CONVERSION_button.MouseEnter
        On Error Resume Next
        TS_START_CONVERSION_button.ForeColor = Color.Black
        TS_START_CONVERSION_button.BackColor = Color.Gold
    End Sub
    Private Sub TS_START_CONVERSION_button_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles TS_START_CONVERSION_button.MouseLeave
        On Error Resume Next
        TS_START_CONVERSION_button.ForeColor = Color.White
        TS_START_CONVERSION_button.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same hover highlight for Label13; on leave its background goes back to transparent, not
    ''' black.
    ''' </summary>
    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Label13.MouseEnter
        On Error Resume Next
        Label13.ForeColor = Color.Black
        Label13.BackColor = Color.Gold
    End Sub
    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Label13.MouseLeave
        On Error Resume Next
        Label13.ForeColor = Color.White
        Label13.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Only raises the flag; the next timConvert tick sees it, skips the copy and runs
    ''' FFMPEG_CLEANUP, which ends ffmpeg. Hiding the button prevents a second click.
    ''' </summary>
    Private Sub TS_CANCEL_FILE_CONVERSION_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TS_CANCEL_FILE_CONVERSION.Click
        On Error Resume Next
        TS_CANCEL_FILE_CONVERSION.ForeColor = Color.Red
        TS_CANCEL_FILE_CONVERSION.BackColor = Color.Black
        bUserClickedCancel = True
        TS_CANCEL_FILE_CONVERSION.Visible = False
        My.Application.DoEvents()
    End Sub

#End Region

    ''' <summary>
    ''' Picks single-file mode: shows the file selector, highlights this button and explains the
    ''' steps; bConvertFolder decides which path the start button and the timer take.
    ''' </summary>
    Private Sub btnConvertSingle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConvertSingle.Click
        On Error Resume Next
        TS_SELECT_FILE_TO_CONVERT_button.Visible = True
        TS_SELECT_FOLDER_TO_CONVERT_Button.Visible = False
        btnConvertBatch.ForeColor = Color.White
        btnConvertBatch.BackColor = Color.Black
        btnConvertSingle.ForeColor = Color.Black
        btnConvertSingle.BackColor = Color.LimeGreen
        MsgBox("1 - Select your file to convert using the '[Select File to Convert]' button." & vbLf & vbCr & vbLf & vbCr & "2 - Select the Type of file type you wish to convert your file to using the '[Select NEW File Type]' button and drop down list." & vbLf & vbCr & vbLf & vbCr & "3 - Click the '[Start Conversion]' button to convert your file to the file type selected. NOTE: A NEW FILE WILL BE CREATED WITH THE NEW TYPE. THE ORIGINAL FILE (OLD TYPE) WILL NOT BE MODIFIED." & vbLf & vbCr & vbLf & vbCr & "NOTE: The converted file will be placed in the '" & DefaultStorage & "\CONVERTED MEDIA' folder on your hard drive.  You may wish to delete or move any files out of this folder BEFORE converting using the 'Show CONVERTED MEDIA results' button and windows editting methods.", MsgBoxStyle.Information, "How to convert a single file")
        bConvertFolder = False
    End Sub

    ''' <summary>
    ''' Picks folder mode: shows the folder selector, highlights this button, explains the steps and
    ''' sets bConvertFolder so the timer walks through aDirFiles.
    ''' </summary>
    Private Sub btnConvertBatch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConvertBatch.Click
        On Error Resume Next
        TS_SELECT_FILE_TO_CONVERT_button.Visible = False
        TS_SELECT_FOLDER_TO_CONVERT_Button.Visible = True
        btnConvertBatch.ForeColor = Color.Black
        btnConvertBatch.BackColor = Color.LimeGreen
        btnConvertSingle.ForeColor = Color.White
        btnConvertSingle.BackColor = Color.Black
        MsgBox("1 - Create or use an existing folder containing the media files you want to convert to a different type (ex FLV to MP3)." & vbLf & vbCr & vbLf & vbCr & "2 - Select your folder using the '[Select Your FOLDER]' button." & vbLf & vbCr & vbLf & vbCr & "3 - Select the Type of file type you wish to convert your media files to using the '[Select NEW File Type]' button and drop down list." & vbLf & vbCr & vbLf & vbCr & "4 - Click the '[Start Conversion]' button to convert each of your files to the file type selected.  NOTE: NEW FILES WITH THE NEW TYPE YOU SELECTED WILL BE CREATED. THE FILES IN YOUR FOLDER WILL NOT BE MODIFIED." & vbLf & vbCr & vbLf & vbCr & "NOTE: The converted files will be placed in the '" & DefaultStorage & "\CONVERTED MEDIA' folder on your hard drive.  You may wish to delete or move any files out of this folder BEFORE converting using the 'Show CONVERTED MEDIA results' button and windows editting methods.", MsgBoxStyle.Information, "How to convert MANY files in a BATCH")
        bConvertFolder = True
    End Sub

#Region "FFMPEG PARAMETERS"

    ''' <summary>
    ''' Maps the combobox text to ffmpeg arguments and an output extension and stores them in the
    ''' shared ConATTR and ConEXT that convert, the timer, ShowSizes and FFMPEG_CLEANUP all read.
    ''' The text must equal one of the Case labels; any other text yields "NOT DEFINED" with an
    ''' empty extension.
    ''' </summary>
    Private Sub GetFFMpegParams(ByVal ConvertTOType As String)
        On Error Resume Next
        Dim sConvertParams As String = ""
        Dim sConvertExt As String = ""
        Select Case ConvertTOType
            'AUDIO
            Case "MP3"
                sConvertParams = "-acodec libmp3lame -ab 160kb -ac 2 -ar 44100"
                sConvertExt = "mp3"
            Case "WMA"
                sConvertParams = "-vn -acodec wmav2 -ab 160kb"
                sConvertExt = "wma"
            Case "WAV"
                sConvertExt = "wav"
                sConvertParams = "-vn -ar 44100"
            Case "OGG"
                sConvertExt = "ogg"
                sConvertParams = "-acodec vorbis -aq 60 -vn -ac 2"

                ' PORTABLE MEDIA PLAYER

            Case "Apple iPod Video (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-acodec libmp3lame -ab 128kb -ar 44100 -vcodec mpeg2video -s 320x240 -b 400kb -strict -1"
            Case "DVD NTSC (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-f dvd -vcodec mpeg2video -r 29.97 -s 352x480 -aspect 4:3 -b 4000kb -mbd rd -trellis -mv0 -cmp 2 -subcmp 2 -acodec mp2 -ab 192kb -ar 48000 -ac 2"
            Case "DVD PAL (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-f dvd -target pal-dvd -r 25 -s 720x576 -aspect 4:3 -b 8000kb -mbd rd -trellis -mv0 -cmp 0 -subcmp 2"
            Case "VCD (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-f vcd -target ntsc-vcd -mbd rd -trellis -mv0 -cmp 0 -subcmp 2"
            Case "MP4"
                sConvertExt = "mp4"
                sConvertParams = "-f mp4 -r 29.97 -vcodec libx264 -s 640x480 -b 1000kb -aspect 4:3 -flags +loop -cmp +chroma -deblockalpha 0 -deblockbeta 0 -b 1250k -maxrate 1500k -bufsize 4M -bt 256k -refs 1 -bf 3 -coder 1 -me_method umh -me_range 16 -subq 7 -partitions +parti4x4+parti8x8+partp8x8+partb8x8 -g 250 -keyint_min 25 -level 30 -qmin 10 -qmax 51 -qcomp 0.6 -trellis 2 -sc_threshold 40 -i_qfactor 0.71 -acodec libfaac -ab 112kb -ar 48000 -ac 2"
            Case "Quicktime (MOV)"
                sConvertExt = "mov"
                sConvertParams = "-f mov -acodec libfaac -b 1250kb -r 25 -ab 128kb -s 640x480 -ac 2"
            Case "WMV"
                sConvertExt = "wmv"
                sConvertParams = "-vcodec wmv2 -acodec wmav2 -b 1000kb -ab 160kb -r 25"
            Case "Flash (FLV)"
                sConvertExt = "flv"
                sConvertParams = "-vcodec flv -f flv -r 29.97 -s 320x240 -aspect 4:3 -b 300kb -g 160 -cmp dct -subcmp dct -mbd 2 -flags +aic+cbp+mv0+mv4 -trellis 1 -ac 1 -ar 22050 -ab 56kb"
            Case "Apple iPod Nano (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-acodec libmp3lame -ab 128kb -ar 44100 -vcodec mpeg2video -s 176x128 -b 256kb -strict -1"
            Case "Blackberry Curve (MP4)"
                sConvertExt = "mp4"
                sConvertParams = "-f mp4 -vcodec mpeg4 -b 400k -r 24 -s 320x240 -aspect 4:3 -acodec libfaac -ar 22050 -ac 2 -ab 48kb"
            Case "Toshiba Gigabeat (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-acodec libmp3lame -ab 128kb -ar 44100 -vcodec mpeg2video -s 320x240 -b 600kb -strict -1"
            Case "iRiver (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-acodec libmp3lame -ab 128kb -ar 44100 -vcodec mpeg2video -s 160x128 -b 224kb -strict -1"
            Case "Neuros HQ (MP4)"
                sConvertExt = "mp4"
                sConvertParams = "-f mp4 -r 29.97 -vcodec libxvid -s 640x480 -aspect 4:3 -maxrate 2500kb -b 2000kb -qmin 3 -qmax 5 -bufsize 4096 -mbd 2 -flags +4mv -trellis -aic -cmp 2 -subcmp 2 -g 300 -acodec libfaac -ar 48000 -ab 128kb -ac 2"

            Case "Palm (MP4)"
                sConvertExt = "mp4"
                sConvertParams = "-f mp4 -r 29.97 -vcodec libxvid -s 428x320 -aspect 4:3 -maxrate 550kb -b 500kb -qmin 3 -qmax 5 -bufsize 4096 -mbd 2 -flags +4mv -trellis -aic -cmp 2 -subcmp 2 -g 300 -acodec libfaac -ar 44100 -ab 80kb -ac 2"

            Case "Cowon iAudio (MPG)"
                sConvertExt = "mpg"
                sConvertParams = "-acodec libmp3lame -ab 128kb -ar 44100 -vcodec mpeg2video -s 160x128 -b 176kb -r 15 -strict -1"
            Case "XviD Fullscreen (AVI)"
                sConvertExt = "avi"
                sConvertParams = "-f avi -r 29.97 -vcodec libxvid -vtag XVID -s 640x480 -aspect 4:3 -maxrate 1800kb -b 1500kb -qmin 3 -qmax 5 -bufsize 4096 -mbd 2 -bf 2 -flags +4mv -trellis -aic -cmp 2 -subcmp 2 -g 300 -acodec libmp3lame -ar 48000 -ab 128kb -ac 2"
            Case "Zen (AVI)"
                sConvertExt = "avi"
                sConvertParams = "-f avi -r 29.97 -vcodec libxvid -vtag XVID -s 320x240 -aspect 4:3 -maxrate 1800kb -b 1500k -acodec libmp3lame -ar 48000 -ab 128kb -ac 2"

                ' VIDEO GAME CONSOLES

            Case "PS3 (MP4)"
                sConvertExt = "mp4"
                sConvertParams = "-f mp4 -r 23.976 -vcodec libx264 -s 1280x720 -b 3000kb -aspect 16:9 -flags +loop -cmp +chroma -deblockalpha 0 -deblockbeta 0 -maxrate 3500k -bufsize 4M -bt 256k -refs 1 -bf 3 -coder 1 -me_method umh -me_range 16 -subq 7 -partitions +parti4x4+parti8x8+partp8x8+partb8x8 -g 250 -keyint_min 25 -level 30 -qmin 10 -qmax 51 -qcomp 0.6 -trellis 2 -sc_threshold 40 -i_qfactor 0.71 -acodec libfaac -ab 384kb -ar 48000 -ac 2"
            Case "Xbox 360 (WMV)"
                sConvertExt = "wmv"
                sConvertParams = "-vcodec wmv2 -acodec wmav2 -b 1200kb -ab 160kb -r 25 -s 720x480"
            Case "Zune (WMV)"
                sConvertExt = "wmv"
                sConvertParams = "-vcodec wmv2 -acodec wmav2 -b 640kb -ab 128kb -r 23.97 -s 320x240"

            Case "PSP (MP4)"
                ' The extension is used exactly as written, so these outputs end in "_out.MP4".
                sConvertExt = "MP4"
                sConvertParams = "-f mp4 -r 29.97 -vcodec libx264 -s 480x272 -aspect 16:9 -b 1250kb -maxrate 4M -bufsize 4M -flags +loop -cmp +chroma -partitions +parti4x4+partp8x8+partb8x8 -me_method umh -subq 6 -trellis 1 -refs 2 -bf 1 -coder 1 -me_range 16 -g 300 -keyint_min 25 -sc_threshold 40 -i_qfactor 0.71 -bt 1250k -qcomp 0.6 -qmin 10 -qmax 51 -qdiff 4 -level 21 -acodec libfaac -ab 128kb -ar 48000 -ac 2"

            Case Else
                ' The extension is left as "" here; the start button stops on this value before
                ' any file is touched.
                sConvertParams = "NOT DEFINED"
        End Select

        ConATTR = sConvertParams
        ConEXT = sConvertExt

    End Sub

#End Region

#Region "FFMPEG MEMORY CLEANUP"

    ''' <summary>
    ''' Ends windowless ffmpeg processes and deletes the working input and output, leaving the
    ''' current directory at DataPath. frmMain.timRefresh is paused for the duration and switched
    ''' back on only when the outer Try completes.
    ''' </summary>
    Private Sub FFMPEG_CLEANUP()

        Dim sWorkingName = "x" & Mid(sJustFilename, Len(sJustFilename) - 3, 4)
        Try
            frmMain.timRefresh.Enabled = False
            Dim aFFmpegProcesses() As Process

            aFFmpegProcesses = System.Diagnostics.Process.GetProcessesByName("ffmpeg") ' Make Handle Available
            If aFFmpegProcesses.Length > 0 Then
                Dim runningProcess As Process
                For Each runningProcess In aFFmpegProcesses
                    Try
                        ' Kills only processes whose main module is FFMPEG.EXE and that have no
                        ' window title, so a hidden run like the one convert starts qualifies; the
                        ' inner Try lets one failure pass and the loop go on.
                        If runningProcess.MainModule.ModuleName.ToUpper = "FFMPEG.EXE" Then
                            If runningProcess.MainWindowTitle = "" Then
                                runningProcess.Kill()
                            End If
                        End If
                    Catch
                        eval("ERROR: " & Err.Description & " occurred trying to shutdown ffmpeg.exe.")
                        Err.Clear()
                    End Try
                Next runningProcess
            End If

            Try
                ' If the first delete throws, for example because the file is already gone, the
                ' second delete and the ChDir are skipped by the Catch.
                Kill(DataPath() & "\SupportFiles\" & sWorkingName)
                Kill(DataPath() & "\SupportFiles\" & sWorkingName & "_out." & ConEXT)
                ChDir(DataPath)
            Catch
                Err.Clear()
            End Try
            frmMain.timRefresh.Enabled = True
        Catch
            Err.Clear()
        End Try
    End Sub

#End Region

#Region "USER DISPLAY"

    ''' <summary>
    ''' Shows the working input and output sizes while ffmpeg writes, e.g. "AVI TYPE IN: 1,234,567
    ''' bytes" and "MP3 TYPE OUT: 456,789 bytes"; a file that cannot be read yet leaves the old text
    ''' in place.
    ''' </summary>
    Private Sub ShowSizes()
        Dim sWorkingName = "x" & Mid(sJustFilename, Len(sJustFilename) - 3, 4)
        lblFileSizes.Visible = True
        INSize.Visible = True
        OUTSize.Visible = True
        Try
            ' The type shown is the last three characters of the source name, upper-cased, and the
            ' path rebuilds the same working name that convert copied to.
            INSize.Text = UCase(Mid(sJustFilename, Len(sJustFilename) - 2, 3) & " TYPE IN: " & Format(FileLen(DataPath() & "\SupportFiles\x" & Mid(sJustFilename, Len(sJustFilename) - 3, 4)), "###,###,###") & " bytes")
            OUTSize.Text = UCase(ConEXT & " TYPE OUT: " & Format(FileLen(DataPath() & "\SupportFiles\" & sWorkingName & "_out." & ConEXT), "###,###,###") & " bytes")
        Catch
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Hides the size labels when a run ends, before the Init methods reset the rest of the
    ''' controls.
    ''' </summary>
    Private Sub HideSizes()
        On Error Resume Next
        lblFileSizes.Visible = False
        INSize.Visible = False
        OUTSize.Visible = False
    End Sub

#End Region

End Class
