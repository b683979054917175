' Collects, for each chiller and each month, a value for every load level from 0 to 100 percent in
' steps of 10. The values live in the shared Time_0 to Time_100 arrays, indexed by chiller
' (Cindex) and month (0 to 11). On load, the form sets which month frames and chiller details show
' and fills defaults for chillers not yet entered, unless data was loaded or is being rerun. It
' then copies the current chiller's values into text boxes found by name. The Next Chiller button
' checks totals through VerifyTotalLoads, spreads month 0 to every month when months are off, and
' advances Cindex, redrawing with Restartscreen. Restart resets all chillers and returns to the
' first.
Partial Public Class frm_LoadScheduleNew
    Inherits System.Windows.Forms.Form

    Private Sub frm_LoadScheduleNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim NumMonth As Integer
        Dim textboxes() As Control
        Dim tbname As String

        ' The caption gets the saved file name so the user can see which data set is open.
        If SavedData_YN = "Yes" Then
            Text = Text & " : " & SavedDataFileName
        End If

        ' Cindex is zeroed on the first load alone, so later loads keep the chiller index the
        ' buttons have moved to.
        If FirstLoadScheduleFormLoad = True Then
            Cindex = 0
            FirstLoadScheduleFormLoad = False
        End If

        If Month_YN = "Yes" Then
            ' Find searches nested containers because of True; textboxes(0) assumes a frame with
            ' that name exists. fra_Month0 is shown in both cases.
            For NumMonth = 1 To 11
                tbname = "fra_Month" & NumMonth
                textboxes = Me.Controls.Find(tbname, True)
                textboxes(0).Visible = True
            Next
        Else
            ' With months off, the month 0 frame stands for the whole year, and Next Chiller later
            ' copies it into months 1 to 11.
            fra_Month0.Text = "All Months"
        End If

        If NC > 1 Then
            If Chiller_YN = "Yes" Then
                cmd_NextChiller.Visible = True
                ' On the last chiller, Output replaces Next; for example, with NC = 3 this happens
                ' when Cindex = 2.
                If Cindex = NC - 1 Then
                    cmd_NextChiller.Visible = False
                    cmd_Output.Visible = True
                End If
                fra_CurrentChiller.Visible = True
                ' The chiller number is shown 1-based, while arrays stay 0-based.
                txt_ChillerNum.Text = Cindex + 1
                txt_Compressor.Text = Compressor(Cindex)
                txt_Capacity.Text = Capacity(Cindex)
                txt_Age.Text = Age(Cindex)
            ElseIf Chiller_YN = "No" Then
                fra_CurrentChiller.Visible = False
                cmd_NextChiller.Visible = False
                lbl_ChillerNum.Visible = False
                lbl_Compressor.Visible = False
                lbl_Capacity.Visible = False
                lbl_Age.Visible = False
                cmd_Output.Visible = True
            End If
        ElseIf NC = 1 Then
            fra_CurrentChiller.Visible = False
            cmd_NextChiller.Visible = False
            lbl_ChillerNum.Visible = False
            lbl_Compressor.Visible = False
            lbl_Capacity.Visible = False
            lbl_Age.Visible = False
            cmd_Output.Visible = True
        End If

        ' The empty branch keeps values that were loaded from a file or carried back from the
        ' output screen.
        If SavedData_YN = "Yes" Or RerunningFromOutput = True Then

        Else
            ' The reset starts at Cindex, so chillers already entered keep their values; for
            ' example, with Cindex = 1 and NC = 3, chillers 1 and 2 are reset. Every month
            ' defaults to 100 at full load and 0 elsewhere.
            For i = Cindex To NC - 1
                For j = 0 To 11
                    Time_0(i, j) = "0"
                    Time_10(i, j) = "0"
                    Time_20(i, j) = "0"
                    Time_30(i, j) = "0"
                    Time_40(i, j) = "0"
                    Time_50(i, j) = "0"
                    Time_60(i, j) = "0"
                    Time_70(i, j) = "0"
                    Time_80(i, j) = "0"
                    Time_90(i, j) = "0"
                    Time_100(i, j) = "100"
                Next
            Next
        End If

        ' Saved or previously entered values are shown for the current chiller only. Each month
        ' and load level maps to one box by name.
        If SavedData_YN = "Yes" Or RerunningFromOutput = True Then
            Dim LoadIncrement As String = "000"
            Dim MonthString As String = "000"
            ' Each month index becomes a two-digit suffix, and each load level a three-digit
            ' prefix, in the box name.
            For i = 0 To 11
                Select Case i
                    Case 0
                        MonthString = "00"
                    Case 1
                        MonthString = "01"
                    Case 2
                        MonthString = "02"
                    Case 3
                        MonthString = "03"
                    Case 4
                        MonthString = "04"
                    Case 5
                        MonthString = "05"
                    Case 6
                        MonthString = "06"
                    Case 7
                        MonthString = "07"
                    Case 8
                        MonthString = "08"
                    Case 9
                        MonthString = "09"
                    Case 10
                        MonthString = "10"
                    Case 11
                        MonthString = "11"
                End Select
                For j = 0 To 100 Step 10
                    Select Case j
                        Case 0
                            LoadIncrement = "000"
                        Case 10
                            LoadIncrement = "010"
                        Case 20
                            LoadIncrement = "020"
                        Case 30
                            LoadIncrement = "030"
                        Case 40
                            LoadIncrement = "040"
                        Case 50
                            LoadIncrement = "050"
                        Case 60
                            LoadIncrement = "060"
                        Case 70
                            LoadIncrement = "070"
                        Case 80
                            LoadIncrement = "080"
                        Case 90
                            LoadIncrement = "090"
                        Case 100
                            LoadIncrement = "100"
                    End Select
                    ' For example, j = 30 and i = 4 give "txt_Time_03004".
                    tbname = "txt_Time_" & LoadIncrement & MonthString
                    textboxes = Me.Controls.Find(tbname, True)
                    Select Case j
                        Case 0
                            ' Values come from the current chiller's row only.
                            textboxes(0).Text = Time_0(Cindex, i)
                        Case 10
                            textboxes(0).Text = Time_10(Cindex, i)
                        Case 20
                            textboxes(0).Text = Time_20(Cindex, i)
                        Case 30
                            textboxes(0).Text = Time_30(Cindex, i)
                        Case 40
                            textboxes(0).Text = Time_40(Cindex, i)
                        Case 50
                            textboxes(0).Text = Time_50(Cindex, i)
                        Case 60
                            textboxes(0).Text = Time_60(Cindex, i)
                        Case 70
                            textboxes(0).Text = Time_70(Cindex, i)
                        Case 80
                            textboxes(0).Text = Time_80(Cindex, i)
                        Case 90
                            textboxes(0).Text = Time_90(Cindex, i)
                        Case 100
                            textboxes(0).Text = Time_100(Cindex, i)
                    End Select
                Next
            Next
        End If

        ' Runs last, after the boxes hold the current chiller's values.
        AddLoads()
    End Sub

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        ' The result of the Yes/No box is compared with vbYes below.
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)", MsgBoxStyle.YesNo)
        ' End stops the program at once, without form closing events.
        If ExitYN = vbYes Then
            End
        End If
    End Sub

    Private Sub cmd_Restart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Restart.Click
        ' Unlike Load, this resets every chiller from 0, not just those from Cindex on.
        For i = 0 To NC - 1
            For j = 0 To 11
                Time_0(i, j) = 0
                Time_10(i, j) = 0
                Time_20(i, j) = 0
                Time_30(i, j) = 0
                Time_40(i, j) = 0
                Time_50(i, j) = 0
                Time_60(i, j) = 0
                Time_70(i, j) = 0
                Time_80(i, j) = 0
                Time_90(i, j) = 0
                Time_100(i, j) = 100
            Next
        Next
        ' Back to the first chiller before the screen is redrawn.
        Cindex = 0
        Restartscreen(Me.Name)
    End Sub

    Private Sub cmd_NextChiller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_NextChiller.Click
        ' VerifyTotalLoads sets TotalLoadOK; on "No" the user stays on this chiller and nothing is
        ' copied or advanced.
        VerifyTotalLoads()

        If TotalLoadOK = "No" Then
            Exit Sub
        End If

        If Month_YN = "No" Then

            ' Month 0's entries are copied into all twelve months, so each month holds the same
            ' load profile; copying month 0 onto itself changes nothing.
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

        ' Before the last chiller, the index advances and the form is redrawn for the next one. On
        ' the last chiller, Output is shown instead. For example, with NC = 2, a click at Cindex 0
        ' moves to 1, and a click at 1 reveals Output.
        If Cindex < (NC - 1) Then
            Cindex = Cindex + 1
            Restartscreen(Me.Name)
        ElseIf Cindex = NC - 1 Then
            cmd_Output.Visible = True
            cmd_NextChiller.Visible = False
        End If

    End Sub

End Class
