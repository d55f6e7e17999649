''' <summary>
''' Sends the text typed in txtFeedBack to eval with a "FEEDBACK: " prefix and then closes. Cancel
''' closes the form without sending anything.
''' </summary>
Public Class frmFeedback
    Private Sub frmFeedback_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

    Private Sub btnSubmitFeedback_Click(sender As Object, e As EventArgs) Handles btnSubmitFeedback.Click
        eval("FEEDBACK: " & txtFeedBack.Text)
        Me.Close()
    End Sub

    Private Sub btnCancelFeedBack_Click(sender As Object, e As EventArgs) Handles btnCancelFeedBack.Click
        Me.Close()

    End Sub
End Class
