''' <summary>
''' Asks whether a heat exchanger is required and for its approach temperature, keeping the answers
''' in HEX_YN and HEXTemp. Choosing Yes reveals the temperature list and its labels; any other
''' answer hides them and sets HEXTemp to 0. The OK button checks both answers before closing.
''' </summary>
Public Class frm_FreeCooling

    Private Sub cbo_HEXTemp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_HEXTemp.DropDown

        Dim ItemCount As Integer

        ' Clearing first keeps each dropdown from stacking duplicate entries.
        cbo_HEXTemp.Items.Clear()
        ' Offers whole degrees 2 through 20, nineteen choices in all.
        For ItemCount = 2 To 20
            cbo_HEXTemp.Items.Add(ItemCount)
        Next

    End Sub
    Private Sub cbo_HEXTemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_HEXTemp.SelectedIndexChanged

        If cbo_HEXTemp.Text = "" Then
            MsgBox("Heat exchanger approach temperature?")
        Else
            HEXTemp = CSng(cbo_HEXTemp.Text)
        End If

    End Sub
    Private Sub cbo_HEX_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_HEX_YN.SelectedIndexChanged

        If cbo_HEX_YN.Text = "" Then
            MsgBox("Heat exchanger required?")

        Else
            HEX_YN = cbo_HEX_YN.Text


            If HEX_YN = "Yes" Then
                lbl_HEXTemp1.Visible = True
                lbl_HEXTemp2.Visible = True
                cbo_HEXTemp.Visible = True
            Else
                ' Any answer other than exactly "Yes" clears the temperature.
                HEXTemp = 0
                lbl_HEXTemp1.Visible = False
                lbl_HEXTemp2.Visible = False
                cbo_HEXTemp.Visible = False
            End If

        End If

    End Sub

    Private Sub cmd_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_OK.Click
        ' Closing requires that a Yes/No answer has been stored and, for "Yes", that an
        ' approach temperature is shown; the shown value is stored in HEXTemp.
        If HEX_YN = "" Then
            MsgBox("Heat exchanger required?")
            Exit Sub
        End If
        If HEX_YN = "Yes" Then
            If Not IsNumeric(cbo_HEXTemp.Text) Then
                MsgBox("Heat exchanger approach temperature?")
                Exit Sub
            End If
            ' Rereads the shown text so a typed value, not only a selected one, is stored.
            HEXTemp = CSng(cbo_HEXTemp.Text)
        End If

        Me.Close()
    End Sub
End Class
