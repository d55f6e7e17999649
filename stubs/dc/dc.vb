' Stand-in for dc.exe, the display changer that DO_MAXSCREEN and DO_NORMSCREEN run from SupportFiles:
' it takes -max (the display's highest resolution) or -width=W -height=H (that resolution), says the
' change it stands for, leaves the display as it is, and exits 0.
Module dc
    Sub Main(ByVal args As String())
        Dim sWidth As String = "", sHeight As String = ""
        For Each a As String In args
            If a = "-max" Then
                Console.WriteLine("dc: display set to its highest resolution")
            ElseIf a.StartsWith("-width=") Then
                sWidth = a.Substring(7)
            ElseIf a.StartsWith("-height=") Then
                sHeight = a.Substring(8)
            End If
        Next
        If sWidth <> "" Or sHeight <> "" Then Console.WriteLine("dc: display set to " & sWidth & "x" & sHeight)
    End Sub
End Module
