' Stands in for ffmpeg.exe, the converter that frmConvert runs from SupportFiles: it hands the conversion on to Debian's ffmpeg (/usr/bin/ffmpeg, 5.1), turning the old options of the presets in frmConvert.GetFFMpegParams into what that ffmpeg takes, and ends when it has ended, or when Cancel has ended it (see below).
Module FFmpeg

    Function Main(ByVal args() As String) As Integer
        ' -nostdin: started hidden, as on Windows, it has no console to read keys from.
        Dim opts As New Collections.Generic.List(Of String) From {"-nostdin"}
        Dim alpha As String = "0"
        Dim input As String = ""
        Dim i As Integer = 0
        Do While i < args.Length
            Dim a As String = args(i)
            Dim v As String = If(i + 1 < args.Length, args(i + 1), "")
            ' Rates were written with a "kb" unit ("160kb"); ffmpeg 5.1 takes "160k".
            If a.EndsWith("kb") AndAlso IsNumeric(a.Substring(0, a.Length - 2)) Then a = a.Substring(0, a.Length - 1)
            Select Case a
                Case "-acodec"
                    ' libfaac is not built into Debian's ffmpeg: its own AAC encoder; its own vorbis
                    ' encoder is experimental: libvorbis.
                    If v = "libfaac" Then v = "aac"
                    If v = "vorbis" Then v = "libvorbis"
                    opts.Add(a) : opts.Add(v) : i += 1
                Case "-deblockalpha"
                    alpha = v : i += 1
                Case "-deblockbeta"
                    ' x264's loop filter strengths are one option now: -deblock alpha:beta.
                    opts.Add("-deblock") : opts.Add(alpha & ":" & v) : i += 1
                Case "-trellis"
                    ' "-trellis" was also used on its own, as a switch: trellis on.
                    opts.Add(a)
                    If IsNumeric(v) Then
                        opts.Add(v) : i += 1
                    Else
                        opts.Add("1")
                    End If
                Case "-i"
                    input = IO.Path.GetFullPath(v)
                    opts.Add(a) : opts.Add(v) : i += 1
                Case "-mv0"
                    opts.Add("-mpv_flags") : opts.Add("+mv0")
                Case "-aic"
                    opts.Add("-flags") : opts.Add("+aic")
                Case "-flags"
                    ' 4mv is named mv4 now; cbp (rate-distortion for the coded block pattern) and
                    ' mv0 moved to the mpegvideo encoders' -mpv_flags.
                    Dim flags As String = "", mpv As String = ""
                    For Each f As String In v.Split("+"c)
                        Select Case f
                            Case "" : 
                            Case "4mv" : flags &= "+mv4"
                            Case "cbp" : mpv &= "+cbp_rd"
                            Case "mv0" : mpv &= "+mv0"
                            Case Else : flags &= "+" & f
                        End Select
                    Next
                    If flags <> "" Then opts.Add("-flags") : opts.Add(flags)
                    If mpv <> "" Then opts.Add("-mpv_flags") : opts.Add(mpv)
                    i += 1
                Case Else
                    opts.Add(a)
            End Select
            i += 1
        Loop

        Dim ff As New Process
        ff.StartInfo.FileName = "/usr/bin/ffmpeg"
        ff.StartInfo.Arguments = """" & String.Join(""" """, opts) & """"
        ff.StartInfo.UseShellExecute = False
        ff.Start()
        ' Cancel: frmConvert.FFMPEG_CLEANUP kills only a process named ffmpeg whose main module is
        ' FFMPEG.EXE and whose window title is "", which on Mono neither this stand-in nor Debian's
        ' ffmpeg is. Right after its kill loop it deletes the working input file given with -i, so
        ' that is where Cancel reaches this stand-in: once the file is gone, the conversion is ended.
        Do Until ff.WaitForExit(250)
            If Not IO.File.Exists(input) Then ff.Kill() : ff.WaitForExit() : Exit Do
        Loop
        Return ff.ExitCode
    End Function

End Module
