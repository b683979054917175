''' <summary>
''' Collects three yes/no answers about how the chiller load is scheduled, stores them in shared
''' variables (Hvac_YN, Month_YN, Chiller_YN) and picks the next screen. On load, answers already
''' saved are copied back into the combo boxes. Each combo's change handler writes its answer to its
''' shared variable and reveals the next question. The month and chiller questions apply only when
''' the first answer is "No", and the chiller question only when NC exceeds 1. The OK button rereads
''' all three boxes, then reveals either the Output button (first answer "Yes") or the Load Schedule
''' button (first answer "No").
''' </summary>
Public Class frm_OpScheduleNew
    ''' <summary>
    ''' Holds the MsgBox result from the exit prompt, which is compared with vbYes.
    ''' </summary>
    Dim ExitYN As Integer

    Private Sub frm_OpScheduleNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '****************************************************************************************************************************************
        '**************************************************** If saved data available ***********************************************************
        '****************************************************************************************************************************************
        If SavedData_YN = "Yes" Then

            'Put file name on title bar
            Me.Text = Me.Text & " : " & SavedDataFileName

            ' Neither branch runs when Hvac_YN holds any other text, so no box is filled from
            ' saved data.
            If Hvac_YN = "Yes" Then
                'This user only has to choose one option
                cbo_Hvac_YN.Text = Hvac_YN
                cmd_ScheduleInfo_OK.Visible = True
            ElseIf Hvac_YN = "No" Then
                'This user has to choose their schedule types

                'Available schedule types
                cbo_Hvac_YN.Text = Hvac_YN
                ' Month and chiller answers are restored only on the "No" path, since only that
                ' path asks those questions.
                cbo_Month_YN.Text = Month_YN
                cbo_Chiller_YN.Text = Chiller_YN
                cmd_ScheduleInfo_OK.Visible = True
            End If

        End If
        '****************************************************************************************************************************************
        '************************************************** End saved data available section ****************************************************
        '****************************************************************************************************************************************

    End Sub

    Private Sub cmd_Output_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Output.Click
        ' All three result forms are opened before this form hides and closes.
        CWSAT.frm_OutputNew.Show()
        CWSAT.frm_Output.Show()
        CWSAT.frm_SavingsSummary.Show()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub cmd_Exit_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)", MsgBoxStyle.YesNo)
        ' End stops the program at once without closing forms, so unsaved data is lost.
        If ExitYN = vbYes Then
            End
        Else : End If
    End Sub

    Private Sub cbo_Hvac_YN_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Hvac_YN.SelectedIndexChanged
        ' An empty selection only repeats the question. This handler does not exit there, so the
        ' visibility logic below still runs on the previous Hvac_YN value.
        If cbo_Hvac_YN.Text = "" Then
            MsgBox("Is the chiller load a function of outdoor conditions only?")
        Else : Hvac_YN = cbo_Hvac_YN.Text
        End If

        'ARI Selected; assume all chiller(s) use www.ari.org/aria/dwnview.asp?filename=i550590i.htm
        If Hvac_YN = "No" Then
            lbl_Month_YN.Visible = True
            cbo_Month_YN.Visible = True
            ' Answering No hides the forward buttons until OK is pressed again; OK shows once the
            ' month question, and with several chillers the chiller question, hold answers.
            cmd_LoadSchedule.Visible = False
            ' Example: with NC = 3 and the month box blank, the chiller question stays hidden.
            ' Once the month box holds "Yes", it appears, and OK then also needs the chiller box
            ' filled. With NC = 1, OK needs only the month answer.
            lbl_Chiller_YN.Visible = cbo_Month_YN.Text <> "" And NC > 1
            cbo_Chiller_YN.Visible = lbl_Chiller_YN.Visible
            cmd_ScheduleInfo_OK.Visible = cbo_Month_YN.Text <> "" And (NC <= 1 Or cbo_Chiller_YN.Text <> "")
            cmd_Output.Visible = False

        ElseIf Hvac_YN = "Yes" Then
            lbl_Month_YN.Visible = False
            cbo_Month_YN.Visible = False
            lbl_Chiller_YN.Visible = False
            cbo_Chiller_YN.Visible = False
            cmd_LoadSchedule.Visible = False
            cmd_ScheduleInfo_OK.Visible = True

        End If
        
    End Sub

    Private Sub cbo_Month_YN_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Month_YN.SelectedIndexChanged
        If cbo_Month_YN.Text = "" Then
            MsgBox("Does the chiller load vary from month to month?")
            Exit Sub
        Else : Month_YN = cbo_Month_YN.Text
        End If

        ' The chiller-to-chiller question only matters with more than one chiller. For a single
        ' chiller, the month answer completes the input, so OK appears at once.
        If NC > 1 Then
            lbl_Chiller_YN.Visible = True
            cbo_Chiller_YN.Visible = True
        Else : cmd_ScheduleInfo_OK.Visible = True
        End If

    End Sub

    Private Sub cbo_Chiller_YN_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Chiller_YN.SelectedIndexChanged
        If cbo_Chiller_YN.Text = "" Then
            MsgBox("Does the chiller load vary from chiller to chiller?")
            Exit Sub
        Else : Chiller_YN = cbo_Chiller_YN.Text
        End If
        ' Answering the last question is what reveals OK on the multi-chiller path.
        cmd_ScheduleInfo_OK.Visible = True
    End Sub

    Private Sub cmd_LoadSchedule_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LoadSchedule.Click
        ' Set before Show so the flag is already true when the load schedule form opens.
        FirstLoadScheduleFormLoad = True
        CWSAT.frm_LoadScheduleNew.Show()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub cmd_Restart_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Restart.Click
        Restartscreen(Me.Name)
    End Sub

    Private Sub cmd_ScheduleInfo_OK_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ScheduleInfo_OK.Click

        'Record input to variables
        Hvac_YN = cbo_Hvac_YN.Text
        ' Rereading every box keeps the shared variables in step with what is shown, even when a
        ' change handler exited early on an empty selection.
        Month_YN = cbo_Month_YN.Text
        Chiller_YN = cbo_Chiller_YN.Text

        ' Only the month answer is checked here. Example: "No" with month "Yes" and the chiller
        ' box blank passes to the last branch and reveals Load Schedule.
        If Hvac_YN = "No" And Month_YN = "" Then
            MsgBox("Please select an answer for each box")

        ElseIf Hvac_YN = "Yes" Then
            ' A "Yes" answer skips the load schedule step and goes straight to output.
            cmd_Output.Visible = True

        ElseIf Hvac_YN = "No" Then
            cmd_LoadSchedule.Visible = True

        End If
    End Sub

    Private Sub cmd_Help_Click()
        CallHelp()
    End Sub

    Private Sub CallHelp()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Shows the help form for this screen while this form stays open.
        frm_HelpOpScheduleNew.Visible = True
    End Sub


End Class
