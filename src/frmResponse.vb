''' <summary>
''' Shows a waiting dialog that counts timer ticks and closes itself after the fifth tick, or
''' earlier if the user presses close. Load starts timSecond, each tick increments iSecsWaited and
''' rewrites the label, and Activated forces a repaint.
''' </summary>
Public Class frmResponse

    Private iSecsWaited As Integer

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs)

        CancelSite()

    End Sub

    Private Sub CancelSite()

        On Error Resume Next


        Me.Close()

    End Sub

    Private Sub frmResponse_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

        On Error Resume Next

        Me.Refresh()

        My.Application.DoEvents()

    End Sub

    Private Sub frmResponse_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        On Error Resume Next

        timSecond.Enabled = True

    End Sub

    Private Sub timSecond_Tick(sender As Object, e As EventArgs) Handles timSecond.Tick


        On Error Resume Next

        ' Starting from its default of 0, the count reads 1 through 5 over five ticks; when it
        ' reaches 5, the timer stops and the form closes.
        iSecsWaited = iSecsWaited + 1

        Msg.Text = "Waiting for Site " & iSecsWaited.ToString + " Secs"

        If iSecsWaited >= 5 Then

            timSecond.Enabled = False

            Me.Close()

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        On Error Resume Next
        Me.Close()
    End Sub

End Class
