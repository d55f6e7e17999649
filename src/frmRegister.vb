''' <summary>
''' Lets the user enter a license key and store it in the per-user settings, then shuts the program
''' down so the key is checked on the next start. Pressing Enter in the textbox and clicking the
''' activate button follow the same path: a Yes/No confirmation, saving the trimmed text, a call to
''' eval, then re-enabling and closing frmMain. The register button opens the purchase page instead
''' and closes frmMain the same way. On load, the textbox is prefilled from strUserLicense_registry
''' unless it holds the sentinel value.
''' </summary>
Public Class frmRegister


    Private Sub txtLicense_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLicense.KeyDown

        ' Any runtime error in this handler is skipped, so a failed save still continues on to the
        ' closing steps.
        On Error Resume Next


        ' Only the Enter key starts activation; other keys reach the textbox as usual.
        If e.KeyCode = Keys.Enter Then

            Dim iRet As MsgBoxResult = MsgBox("WARNING: Entering an INVALID LICENSE WILL STOP YOUR FREE TRIAL." & vbCrLf & vbCrLf & "If you click YES the license you entered in the textbox will be validated at http://FenleVo.com each time you run this program and will allow you FULL access to ALL Features of braneDor and ALL features added to this program for the Life of your license (Permanent License) for this software product." & vbCrLf & vbCrLf & "You may re-enter and re-Activate your License as needed due to errors entering the license or necessary computer maintenance at any time." & vbCrLf & vbCrLf & "LICENSE ENTERED: " & txtLicense.Text & vbCrLf & vbCrLf & "CLICK NO TO EXIT WITHOUT ACTIVATING LICENSE !", MsgBoxStyle.YesNo, "Attempt Activation with License in TextBox?")


            ' Choosing No leaves the key unsaved and the program running.
            If iRet = MsgBoxResult.No Then Exit Sub


            ' Leading and trailing spaces are trimmed before storing, so " ABC " is saved as
            ' "ABC", while the prompt and eval still use the untrimmed text.
            SaveSetting("braneDor", "Software License", "Value", Trim(txtLicense.Text))

            MsgBox("The License in the textbox has been saved. When you click OK the program will end." & vbCrLf & vbCrLf & "Click OK and then RE-START the program to verify (Activate your License Login) the saved license.  ALL program Features (braneDor Licensed Features) will be available AFTER you re-start the program IF the Login is successful with your License At " & _
                   "http://FenleVo.com")

            eval("LICENSE ACTIVATED: '" & txtLicense.Text & "'")

            ' The message above tells the user the program ends here; the saved key is only
            ' checked after a restart.
            ' The trial prompt leaves the main form disabled, and a disabled form ignores Close on Mono.
            frmMain.Enabled = True
            frmMain.Close()

        End If
    End Sub

    ''' <summary>
    ''' Follows the same confirm, save and close sequence as the Enter key, but without error
    ''' suppression, so an exception from SaveSetting leaves the handler before anything is closed.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActivate.Click

        Dim iRet As MsgBoxResult = MsgBox("WARNING: Entering an INVALID LICENSE WILL STOP YOUR FREE TRIAL." & vbCrLf & vbCrLf & "If you click YES the license you entered in the textbox will be validated at http://FenleVo.com each time you run this program and will allow you FULL access to ALL Features of braneDor and ALL features added to this program for the Life of your license (Permanent License) for this software product." & vbCrLf & vbCrLf & "You may re-enter and re-Activate your License as needed due to errors entering the license or necessary computer maintenance at any time." & vbCrLf & vbCrLf & "LICENSE ENTERED: " & txtLicense.Text & vbCrLf & vbCrLf & "CLICK NO TO EXIT WITHOUT ACTIVATING LICENSE !", MsgBoxStyle.YesNo, "Attempt Activation with License in TextBox?")


        If iRet = MsgBoxResult.No Then Exit Sub


        SaveSetting("braneDor", "Software License", "Value", Trim(txtLicense.Text))

        MsgBox("The License in the textbox has been saved. When you click OK the program will end." & vbCrLf & vbCrLf & "Click OK and then RE-START the program to verify (Activate your License Login) the saved license.  ALL program Features (braneDor Licensed Features) will be available AFTER you re-start the program IF the Login is successful with your License At " & _
               "http://FenleVo.com")

        eval("LICENSE ACTIVATED: '" & txtLicense.Text & "'")

        'kill all active branedor ops now!  STOP NOW !!
        frmMain.YT.Enabled = False

        ' Hiding this form and then pumping pending messages with DoEvents lets the hide take
        ' effect before the main form is closed.
        Me.Hide()

        My.Application.DoEvents()

        ' Re-enabled before Close for the same reason given in the Enter-key handler.
        frmMain.Enabled = True
        frmMain.Close()

    End Sub

    ''' <summary>
    ''' Opens the purchase page in the default browser and then ends the program the same way
    ''' activation does; no key is saved.
    ''' </summary>
    Private Sub btnRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRegister.Click

        MsgBox("When you click OK the program will END." & vbCrLf & vbCrLf & _
               "Click OK and then RE-START the program AFTER you register at FenleVo.com and recieve your license from PayPal.com.  Your browser will open at FenleVo.com to allow you to register.  ALL program Features (braneDor Licensed Features) will be available AFTER you re-start the program and Activate your License.")


        System.Diagnostics.Process.Start("http://FenleVo.com/braneDor/braneDorSitePurchase.htm")
        eval("BUTTON REGISTER AT MELTATRA CLICKED ")


        Me.Hide()

        My.Application.DoEvents()


        frmMain.Enabled = True
        frmMain.Close()

    End Sub

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The sentinel string means no license was found, so the box stays empty instead of
        ' showing that marker.
        If Not strUserLicense_registry = "NOT_IN_REGISTRY" Then
            txtLicense.Text = strUserLicense_registry
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Closes only this dialog and leaves the main form and any stored key as they are.
        Me.Close()

    End Sub
End Class
