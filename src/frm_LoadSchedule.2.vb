' Collects, for each chiller and each of twelve months, eleven load values held in the shared
' arrays Time_0 through Time_100, where Cindex picks the chiller row and the second index picks
' the month. On load the form shows or hides the month frames and chiller details from the
' Month_YN, Chiller_YN and NC settings. It then zeroes the bins of chillers not yet entered, or,
' when data came from a saved file or a rerun, copies the stored values into the matching
' textboxes, and finally calls AddLoads. Next Chiller checks the entries with VerifyTotalLoads,
' spreads month 0 across all months when months are not used, advances Cindex and reloads the form
' through Restartscreen. Restart clears every chiller's bins and returns to the first chiller.
Partial Public Class frm_LoadSchedule
    Inherits System.Windows.Forms.Form

    Private Sub frm_LoadSchedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim LocalMonth As String
        Dim ControlsNamed() As Control
        Dim Part1 As String
        Dim Part2 As String
        Dim Part3 As String
        Dim Col As Integer
        Dim Time As Integer

        'Show the name of the data file if there was a file loaded
        If SavedData_YN = "Yes" Then
            Me.Text = Me.Text & " : " & SavedDataFileName
        End If

        'Set the chiller to zero
        If FirstLoadScheduleFormLoad = True Then
            ' Cindex is reset only on the first load, so later reloads through Restartscreen keep
            ' the chiller chosen by Next Chiller or Restart.
            Cindex = 0
            FirstLoadScheduleFormLoad = False
        End If

        'Show data entry for the months
        If Month_YN = "Yes" Then
            ' Frames fra_Month1 to fra_Month11 are found by name with a search through nested
            ' containers, and index (0) expects each one to exist; the month 0 frame is used
            ' either way and is only relabelled when months are not used.
            For i = 1 To 11
                LocalMonth = "fra_Month" & i
                ControlsNamed = Me.Controls.Find(LocalMonth, True)
                ControlsNamed(0).Visible = True
            Next
        Else
            fra_Month0.Text = "All Months"
        End If

        'Setting up chiller data entry
        If NC > 1 Then
            If Chiller_YN = "Yes" Then
                cmd_NextChiller.Visible = True
                'Last chiller
                If Cindex = NC - 1 Then
                    cmd_NextChiller.Visible = False
                    cmd_Output.Visible = True
                End If
                'Show current chiller info
                fra_CurrentChiller.Visible = True
                ' Cindex is zero-based, so the first chiller shows as number 1.
                txt_ChillerNum.Text = Cindex + 1
                txt_Compressor.Text = Compressor(Cindex)
                txt_Capacity.Text = Capacity(Cindex)
                txt_Age.Text = Age(Cindex)
            ElseIf Chiller_YN = "No" Then
                ' With Chiller_YN "No" the chiller details are hidden and Output is offered at
                ' once, so only the current Cindex row is entered here; any other Chiller_YN value
                ' leaves the controls as designed.
                fra_CurrentChiller.Visible = False
                cmd_NextChiller.Visible = False
                lbl_ChillerNum.Visible = False
                lbl_Compressor.Visible = False
                lbl_Capacity.Visible = False
                lbl_Age.Visible = False
                cmd_Output.Visible = True
            End If
        ElseIf NC = 1 Then
            ' A single chiller gets the same layout as the "No" case, with no chiller details and
            ' Output shown directly.
            fra_CurrentChiller.Visible = False
            cmd_NextChiller.Visible = False
            lbl_ChillerNum.Visible = False
            lbl_Compressor.Visible = False
            lbl_Capacity.Visible = False
            lbl_Age.Visible = False
            cmd_Output.Visible = True
        End If

        'Only initialize the time bins if we have not loaded a data file
        If SavedData_YN = "Yes" Or RerunningFromOutput = True Then
        Else

            'Initialize all the time bins to zero
            For i = Cindex To NC - 1
                ' The loop starts at Cindex, so chillers already entered keep their values when
                ' the form reloads; for example Cindex = 1 with NC = 3 resets only chillers 1 and
                ' 2. Each month starts with 100 in the Time_100 bin and 0 in the other bins.
                For Time = 0 To 11
                    Time_0(i, Time) = 0
                    Time_10(i, Time) = 0
                    Time_20(i, Time) = 0
                    Time_30(i, Time) = 0
                    Time_40(i, Time) = 0
                    Time_50(i, Time) = 0
                    Time_60(i, Time) = 0
                    Time_70(i, Time) = 0
                    Time_80(i, Time) = 0
                    Time_90(i, Time) = 0
                    Time_100(i, Time) = 100
                Next
            Next

        End If

        ' For saved or rerun data the current chiller's stored values are written back into the
        ' textboxes.
        If SavedData_YN = "Yes" Or RerunningFromOutput = True Then
            Part1 = "000"
            Part2 = "000"

            ' Each textbox name is built as txt_Time_ plus a three-digit bin and a two-digit
            ' month, so bin 30 in month 7 gives txt_Time_03007.
            For Time = 0 To 11
                Select Case Time
                    Case 0
                        Part2 = "00"
                    Case 1
                        Part2 = "01"
                    Case 2
                        Part2 = "02"
                    Case 3
                        Part2 = "03"
                    Case 4
                        Part2 = "04"
                    Case 5
                        Part2 = "05"
                    Case 6
                        Part2 = "06"
                    Case 7
                        Part2 = "07"
                    Case 8
                        Part2 = "08"
                    Case 9
                        Part2 = "09"
                    Case 10
                        Part2 = "10"
                    Case 11
                        Part2 = "11"
                End Select
                For Col = 0 To 100 Step 10
                    Select Case Col
                        Case 0
                            Part1 = "000"
                        Case 10
                            Part1 = "010"
                        Case 20
                            Part1 = "020"
                        Case 30
                            Part1 = "030"
                        Case 40
                            Part1 = "040"
                        Case 50
                            Part1 = "050"
                        Case 60
                            Part1 = "060"
                        Case 70
                            Part1 = "070"
                        Case 80
                            Part1 = "080"
                        Case 90
                            Part1 = "090"
                        Case 100
                            Part1 = "100"
                    End Select

                    Part3 = "txt_Time_" & Part1 & Part2
                    ControlsNamed = Me.Controls.Find(Part3, True)

                    ' The bin value picks which array feeds the found textbox, and the month picks
                    ' its column.
                    Select Case Col
                        Case 0
                            ControlsNamed(0).Text = Time_0(Cindex, Time)
                        Case 10
                            ControlsNamed(0).Text = Time_10(Cindex, Time)
                        Case 20
                            ControlsNamed(0).Text = Time_20(Cindex, Time)
                        Case 30
                            ControlsNamed(0).Text = Time_30(Cindex, Time)
                        Case 40
                            ControlsNamed(0).Text = Time_40(Cindex, Time)
                        Case 50
                            ControlsNamed(0).Text = Time_50(Cindex, Time)
                        Case 60
                            ControlsNamed(0).Text = Time_60(Cindex, Time)
                        Case 70
                            ControlsNamed(0).Text = Time_70(Cindex, Time)
                        Case 80
                            ControlsNamed(0).Text = Time_80(Cindex, Time)
                        Case 90
                            ControlsNamed(0).Text = Time_90(Cindex, Time)
                        Case 100
                            ControlsNamed(0).Text = Time_100(Cindex, Time)
                    End Select
                Next
            Next
        End If
        AddLoads()
    End Sub

    Private Sub cmd_Exit_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Exit.Click
        'This button brings up the exit message
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)", MsgBoxStyle.YesNo)
        ' End stops the program at once, without the normal form closing sequence, so unsaved
        ' entries are lost.
        If ExitYN = vbYes Then
            End
        End If
    End Sub


    Private Sub cmd_Restart_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Restart.Click
        Dim index As Integer
        Dim time As Integer
        'This button deletes all the data entered in this screen and restarts the entry for the first chiller

        'Set all the time bins to zero
        For index = 0 To NC - 1
            For time = 0 To 11
                Time_0(index, time) = 0
                Time_10(index, time) = 0
                Time_20(index, time) = 0
                Time_30(index, time) = 0
                Time_40(index, time) = 0
                Time_50(index, time) = 0
                Time_60(index, time) = 0
                Time_70(index, time) = 0
                Time_80(index, time) = 0
                Time_90(index, time) = 0
                Time_100(index, time) = 100
            Next
        Next

        ' Cindex is set before the reload so that the load handler shows the first chiller.
        Cindex = 0      'Select the first chiller
        Restartscreen(Me.Name) 'Reload the form
    End Sub

    Private Sub cmd_NextChiller_Click(sender As System.Object, e As System.EventArgs) Handles cmd_NextChiller.Click
        ' VerifyTotalLoads sets TotalLoadOK; on "No" the handler leaves before copying or
        ' advancing, so the user stays on the same chiller to correct it.
        Call VerifyTotalLoads()
        'If the data is OK we proceed
        If TotalLoadOK = "No" Then
            Exit Sub
        Else
            'If multiple months are not being used, use month zero's data for the other months
            If Month_YN = "No" Then
                ' Only month 0 is entered when months are not used, so its values are copied into
                ' months 1 to 11; the pass for month 0 copies onto itself.
                For MonthNum = 0 To 11
                    Time_0(Cindex, MonthNum) = Time_0(Cindex, 0)
                    Time_10(Cindex, MonthNum) = Time_10(Cindex, 0)
                    Time_20(Cindex, MonthNum) = Time_20(Cindex, 0)
                    Time_30(Cindex, MonthNum) = Time_30(Cindex, 0)
                    Time_40(Cindex, MonthNum) = Time_40(Cindex, 0)
                    Time_50(Cindex, MonthNum) = Time_50(Cindex, 0)
                    Time_60(Cindex, MonthNum) = Time_60(Cindex, 0)
                    Time_70(Cindex, MonthNum) = Time_70(Cindex, 0)
                    Time_80(Cindex, MonthNum) = Time_80(Cindex, 0)
                    Time_90(Cindex, MonthNum) = Time_90(Cindex, 0)
                    Time_100(Cindex, MonthNum) = Time_100(Cindex, 0)
                Next
            End If
        End If
        'Select the next chiller
        If Cindex < NC - 1 Then
            Cindex = Cindex + 1
            Call Restartscreen(Me.Name)
        ElseIf Cindex = NC - 1 Then
            cmd_Output.Visible = True
            cmd_NextChiller.Visible = False
        End If
    End Sub

End Class
