''' <summary>
''' Opening form whose Enter button shows the input form and hides itself.
''' </summary>
Public Class frm_Intro

    Private Sub cmd_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Enter.Click
        frm_Input.Show()
        Me.Hide()
    End Sub
End Class
