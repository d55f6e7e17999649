Imports Microsoft.VisualBasic.ApplicationServices

Namespace My
    Partial Class MyApplication
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            eval("Program_was_shutdown_by_user_normally")
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs) Handles Me.UnhandledException
            eval("UNHANDLED ERROR REPORT: " & e.Exception.Message)
            ' Setting ExitApplication to False keeps the application running after any unhandled
            ' exception reaches this handler. The exception message is passed to eval first.
            e.ExitApplication = False
        End Sub

        ''' <summary>
        ''' Startup runs in a fixed order: connectivity check, temp folder, update check (which can
        ''' end the program), diagnostics, storage resolution, and only then the main form. Each
        ''' stage has its own Try, so a failure is answered by that stage's own handler.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' i counts attempts across both the While loop and the Catch retry, so the ping stops
            ' after 25 tries whether it fails by returning False or by throwing.
            Dim i As Integer = 0
PingRetry:
            Try
                ' AndAlso skips the ping when no network is available at all. DoEvents keeps the
                ' message pump running between attempts. With no exceptions, there is one ping
                ' here plus 24 in the loop (i from 1 to 24) before i reaches 25.
                bInternetConnected = My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping("google.com")
                My.Application.DoEvents()
                While (bInternetConnected = False)
                    i = i + 1
                    If i >= 25 Then Exit While
                    bInternetConnected = My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping("google.com")
                    My.Application.DoEvents()
                End While
            Catch
                Err.Clear()
                i = i + 1
                ' GoTo re-enters the Try with i kept. For example, a throw while i is 4 sets it to
                ' 5, and counting resumes from there rather than restarting at 0.
                If i < 25 Then GoTo PingRetry
            End Try
            Try
                ' TmpPath must exist before any later stage runs. If creating it throws, the user
                ' is told and EndApp is called.
                If Not My.Computer.FileSystem.DirectoryExists(TmpPath) Then
                    My.Computer.FileSystem.CreateDirectory(TmpPath)
                End If
            Catch
                Err.Clear()
                MsgBox("Cannot Create a temporay folder for program use in your Temp folder .. Program must end.")
                EndApp("ERROR CREATING " & TmpPath & " - END PROGRAM")
            End Try
            Try
                ' Without a connection, End stops the program right after the message, before any
                ' update check or main form.
                If bInternetConnected Then
                    DoUpdate()
                Else
                    MsgBox("This program tried to connect to the internet  with no success.  You should be able to connect to 'FenleVo.example' with your Internet Explorer Web Browser. First make sure you have an internet connection and then make sure this program is not being blocked by one of your security programs.  Please correct the problem and re-start the program.", MsgBoxStyle.Critical, "Cannot connect to FenleVo.example through your network connection.")
                    End
                End If
            Catch
                ' This handler catches errors thrown out of DoUpdate. Err.Description still holds
                ' the error when passed to EndApp, because Err.Clear comes only afterwards.
                MsgBox("AN UNEXPECTED ERROR OCCURRED - RETRY RUNNING THE PROGRAM - OR - TRY DOWNLOADING AND RE-INSTALLING BRANEDOR DESKTOP FROM FENLEVO.EXAMPLE", MsgBoxStyle.Critical, "Cannot Continue.")
                EndApp("UNEXPECTED ERROR: " & Err.Description & " - EndApp Shutdown")
                Err.Clear()
                End
            End Try
            ' Failures in this stage are only passed to eval and do not stop startup.
            Try
                eval("APP STARTED: OS IS - " & My.Computer.Info.OSFullName)
                eval("STIF: " & sTIF)
                EmulateIE()
            Catch
                eval(Err.Description)
                Err.Clear()
                eval("Error getting OS - STIF - browser version")
            End Try
            Try
                ' GetDefaultStorage can return an empty string on its own failure, or the stored
                ' value after browsing. The folder's existence is therefore checked again before
                ' continuing.
                DefaultStorage = GetDefaultStorage()
                If Not My.Computer.FileSystem.DirectoryExists(DefaultStorage) Then
                    MsgBox("No data storage area defined - program must end.", MsgBoxStyle.Critical) : eval("NO DOWNLOADS FOLDER AVAILABLE - OS IS: " & My.Computer.Info.OSFullName)
                    EndApp("ERROR CREATING Downloads folder - END PROGRAM")
                End If
                ' CopyToRoaming and the main form run only after storage has been confirmed.
                CopyToRoaming()
                frmMain.Show()
            Catch
                eval("ERROR: " & Err.Description & " - ERROR IN APPLICATION EVENTS STARTUP.")
                MsgBox("An Error occurred starting braneDor Desktop.  Please try starting it again.  If the error persists please notify support@fenlevo.example so that I can correct the problem if possible.")
                EndApp("APP EVENTS STARTUP ERROR - ENDAPP CALLED IN APPLICATION STARTUP")
                Err.Clear()
            End Try
        End Sub

        ''' <summary>
        ''' The storage path lives in the VB GetSetting/SaveSetting store, and "NOT THERE" is the
        ''' default returned when the key is absent. On first run the function proposes a folder
        ''' under the user's Videos folder and saves it. It then reads the setting back, and if the
        ''' key is still missing or the folder is gone, it calls BrowseForDefaultStorage and returns
        ''' whatever is stored afterwards.
        ''' </summary>
        Function GetDefaultStorage() As String
            Try
                Dim sRet As String = GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
                If sRet = "NOT THERE" Then
                    Dim sVideosPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyVideos)
                    Dim sMoviesPath As String = sVideosPath + "\braneDor Movies"
                    ' Both folders are created before the setting is saved. A failed creation
                    ' therefore saves nothing, and the read-back below falls through to
                    ' BrowseForDefaultStorage.
                    If My.Computer.FileSystem.DirectoryExists(sMoviesPath) = False Then
                        Try
                            My.Computer.FileSystem.CreateDirectory(sMoviesPath)
                            My.Computer.FileSystem.CreateDirectory(sMoviesPath & "\CONVERTED_MEDIA")
                            SaveSetting("braneDor", "DefaultStorage", "value", sMoviesPath)
                        Catch
                            eval("ERROR SETTING DEFAULT STORAGE: " & Err.Description)
                            Err.Clear()
                        End Try
                    Else
                        ' A folder left from an earlier run is reused by saving its path without
                        ' recreating it.
                        SaveSetting("braneDor", "DefaultStorage", "value", sMoviesPath)
                    End If
                End If
                sRet = GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
                ' This covers both a missing key and a saved path whose folder no longer exists.
                ' DirectoryExists on the sentinel text returns False, so either case leads to
                ' browsing.
                If sRet = "NOT THERE" Or My.Computer.FileSystem.DirectoryExists(sRet) = False Then BrowseForDefaultStorage()
                Return GetSetting("braneDor", "DefaultStorage", "value", "NOT THERE")
            Catch
                eval("ERROR SETTING DEFAULT STORAGE: " & Err.Description)
                Err.Clear()
                ' On any other exception the return value is set to an empty string before EndApp.
                ' The caller's DirectoryExists check then treats that value as a missing folder.
                GetDefaultStorage = ""
                EndApp("Exited APP: Default Storage error")
            End Try
        End Function

        Sub DoUpdate()
            ' On Error Resume Next lets every failing statement continue, so failures are detected
            ' only through Err.Number and the "NOTFOUND" replies. i is declared before the label,
            ' so it keeps its value across GoTo DoUpdate retries.
            On Error Resume Next : Dim i As Integer
DoUpdate: : Err.Clear()
            Dim sNewVersion As String = GetStringResponse("http://fenlevo.example/ASP/ReturnVersionFENLEVO.asp", 30000)
            Dim sUpdateRequired As String = GetStringResponse("http://fenlevo.example/ASP/isUpdateRequiredFENLEVO.asp", 30000)
            If Err.Number = 0 And Not sNewVersion = "NOTFOUND" And Not sUpdateRequired = "NOTFOUND" Then
                ' Any difference between the local executable's version string and the fetched one
                ' counts as an available update. There is no ordering comparison, so a different
                ' but older server version also triggers it.
                If sFileVersion(AppPath() & "\braneDor.exe") <> sNewVersion Then
                    ' "YES" forces a choice between updating and quitting, and both answers end
                    ' the program. "NO" lets the user decline and continue. Any other reply ends
                    ' the program.
                    Select Case sUpdateRequired
                        Case "YES"
                            eval("UPDATE IS REQUIRED")
                            If MsgBox("A REQUIRED NEW UPDATE for braneDor is available.  Click YES to install it NOW OR wait until later. NOTE: braneDor Desktop Software Updates are FREE to EVERYONE AND ARE REQUIRED FOR ITS USE. (If a link to install braneDor Desktop is not shown open your browser at  http://www.FenleVo.example and look for the Download Link on the page.)", MsgBoxStyle.YesNo, "REQUIRED NEW UPDATE") = MsgBoxResult.Yes Then
                                Process.Start("http://www.FenleVo.example/braneDorMainAd.html")
                                My.Application.DoEvents()
                                Process.Start("http://fenlevo.example/downloads/FenleVoSetup.EXE")
                                My.Application.DoEvents()
                                EndApp("SELECTED TO UPDATE APP - end App")
                            Else
                                MsgBox("You can download the NEW UPDATE the NEXT time you run the program.", MsgBoxStyle.Information, "The Program will END.")
                                EndApp("DECIDED TO NOT UPDATE APP - end App")
                            End If
                            End
                            Exit Sub
                        Case "NO"
                            eval("UPDATE NOT REQUIRED")
                            ' Accepting opens two pages with Process.Start and ends the program.
                            ' Declining only informs the user, and startup carries on.
                            If MsgBox("A NEW UPDATE for braneDor is available but NOT Required at this time.  Click YES to install it NOW OR wait until later. NOTE: braneDor Desktop Software Updates are FREE to EVERYONE. (If a link to install braneDor Desktop is not shown open your browser at  http://www.FenleVo.example and look for the Download Link on the page.)", MsgBoxStyle.YesNo, "NEW UPDATE AVAILABLE") = MsgBoxResult.Yes Then
                                Process.Start("http://www.FenleVo.example/braneDorMainAd.html")
                                My.Application.DoEvents()
                                Process.Start("http://fenlevo.example/downloads/FenleVoSetup.EXE")
                                My.Application.DoEvents()
                                EndApp("SELECTED TO UPDATE APP - end App")
                                End
                            Else
                                MsgBox("You can download the NEW UPDATE the NEXT time you run the program.", MsgBoxStyle.Information, "The Program will Continue.")
                                eval("DECIDED TO NOT UPDATE APP - continue program")
                            End If
                        Case Else
                            MsgBox("UPDATE CHECK FAILED -  PROGRAM WILL END", MsgBoxStyle.Critical)
                            EndApp("UPDATE CHECK FAILED - end App")
                            End
                    End Select
                Else
                    ' This is reached only when the versions match. It records how many failed
                    ' fetches came first, for example 0 when the first attempt succeeded.
                    eval("DoUpdate ErrCnt: " & i.ToString)
                End If
            Else
                ' i is 0 on the first failure and rises by one each time. The retry repeats while
                ' i is 5 or less, so the sixth failed attempt makes i 6 and gives up. Giving up
                ' opens the download page and calls EndApp.
                i += 1
                If i > 5 Then
                    MsgBox("An error occurred checking for a new software update.  Please either try re-starting the program again OR downloading it again from FenleVo.example and re-installing. The program will now close and a browser with the program's download link will open.")
                    eval("ERROR: " & Err.Description & " - ERROR IN UPDATE SOFTWARE.")
                    Err.Clear()
                    Process.Start("http://www.FenleVo.example/index.htm")
                    EndApp("Update Error - end App")
                Else
                    Err.Clear()
                    GoTo DoUpdate
                End If
            End If
        End Sub
    End Class
End Namespace
