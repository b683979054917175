Partial Public Class frm_LoadScheduleNew
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shared LostFocus handler for all 132 grid cells (11 load levels by 12 months). Sender is
    ''' typed Object, so Text and Name are resolved at run time. The cell text is turned into a
    ''' whole number from 0 to 100 before it is stored: blank becomes 0, and anything that fails
    ''' Integer.TryParse, such as "12.5" or "abc", or lies outside 0 to 100, is reset to 0 after a
    ''' message.
    ''' </summary>
    Private Sub txt_Time_00_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Time_00000.LostFocus, txt_Time_01000.LostFocus, txt_Time_02000.LostFocus, txt_Time_03000.LostFocus, txt_Time_04000.LostFocus, txt_Time_05000.LostFocus, txt_Time_06000.LostFocus, txt_Time_07000.LostFocus, txt_Time_08000.LostFocus, txt_Time_09000.LostFocus, txt_Time_10000.LostFocus, txt_Time_00001.LostFocus, txt_Time_01001.LostFocus, txt_Time_02001.LostFocus, txt_Time_03001.LostFocus, txt_Time_04001.LostFocus, txt_Time_05001.LostFocus, txt_Time_06001.LostFocus, txt_Time_07001.LostFocus, txt_Time_08001.LostFocus, txt_Time_09001.LostFocus, txt_Time_10001.LostFocus, txt_Time_00002.LostFocus, txt_Time_01002.LostFocus, txt_Time_02002.LostFocus, txt_Time_03002.LostFocus, txt_Time_04002.LostFocus, txt_Time_05002.LostFocus, txt_Time_06002.LostFocus, txt_Time_07002.LostFocus, txt_Time_08002.LostFocus, txt_Time_09002.LostFocus, txt_Time_10002.LostFocus, txt_Time_00003.LostFocus, txt_Time_01003.LostFocus, txt_Time_02003.LostFocus, txt_Time_03003.LostFocus, txt_Time_04003.LostFocus, txt_Time_05003.LostFocus, txt_Time_06003.LostFocus, txt_Time_07003.LostFocus, txt_Time_08003.LostFocus, txt_Time_09003.LostFocus, txt_Time_10003.LostFocus, txt_Time_00004.LostFocus, txt_Time_01004.LostFocus, txt_Time_02004.LostFocus, txt_Time_03004.LostFocus, txt_Time_04004.LostFocus, txt_Time_05004.LostFocus, txt_Time_06004.LostFocus, txt_Time_07004.LostFocus, txt_Time_08004.LostFocus, txt_Time_09004.LostFocus, txt_Time_10004.LostFocus, txt_Time_00005.LostFocus, txt_Time_01005.LostFocus, txt_Time_02005.LostFocus, txt_Time_03005.LostFocus, txt_Time_04005.LostFocus, txt_Time_05005.LostFocus, txt_Time_06005.LostFocus, txt_Time_07005.LostFocus, txt_Time_08005.LostFocus, txt_Time_09005.LostFocus, txt_Time_10005.LostFocus, txt_Time_00006.LostFocus, txt_Time_01006.LostFocus, txt_Time_02006.LostFocus, txt_Time_03006.LostFocus, txt_Time_04006.LostFocus, txt_Time_05006.LostFocus, txt_Time_06006.LostFocus, txt_Time_07006.LostFocus, txt_Time_08006.LostFocus, txt_Time_09006.LostFocus, txt_Time_10006.LostFocus, txt_Time_00007.LostFocus, txt_Time_01007.LostFocus, txt_Time_02007.LostFocus, txt_Time_03007.LostFocus, txt_Time_04007.LostFocus, txt_Time_05007.LostFocus, txt_Time_06007.LostFocus, txt_Time_07007.LostFocus, txt_Time_08007.LostFocus, txt_Time_09007.LostFocus, txt_Time_10007.LostFocus, txt_Time_00008.LostFocus, txt_Time_01008.LostFocus, txt_Time_02008.LostFocus, txt_Time_03008.LostFocus, txt_Time_04008.LostFocus, txt_Time_05008.LostFocus, txt_Time_06008.LostFocus, txt_Time_07008.LostFocus, txt_Time_08008.LostFocus, txt_Time_09008.LostFocus, txt_Time_10008.LostFocus, txt_Time_00009.LostFocus, txt_Time_01009.LostFocus, txt_Time_02009.LostFocus, txt_Time_03009.LostFocus, txt_Time_04009.LostFocus, txt_Time_05009.LostFocus, txt_Time_06009.LostFocus, txt_Time_07009.LostFocus, txt_Time_08009.LostFocus, txt_Time_09009.LostFocus, txt_Time_10009.LostFocus, txt_Time_00010.LostFocus, txt_Time_01010.LostFocus, txt_Time_02010.LostFocus, txt_Time_03010.LostFocus, txt_Time_04010.LostFocus, txt_Time_05010.LostFocus, txt_Time_06010.LostFocus, txt_Time_07010.LostFocus, txt_Time_08010.LostFocus, txt_Time_09010.LostFocus, txt_Time_10010.LostFocus, txt_Time_00011.LostFocus, txt_Time_01011.LostFocus, txt_Time_02011.LostFocus, txt_Time_03011.LostFocus, txt_Time_04011.LostFocus, txt_Time_05011.LostFocus, txt_Time_06011.LostFocus, txt_Time_07011.LostFocus, txt_Time_08011.LostFocus, txt_Time_09011.LostFocus, txt_Time_10011.LostFocus
        Dim LoadToEval As Integer 'Used to verify that load falls between 0 and 100%
        If sender.text Is "" Then ' Empty input is treated as zero
            sender.text = 0
        End If
        If Not Integer.TryParse(sender.Text, LoadToEval) OrElse LoadToEval < 0 OrElse LoadToEval > 100 Then ' Makes sure data inputted is valid
            MessageBox.Show("Please Enter a Number from 1 to 100")
            sender.text = 0
        End If
        If sender.text < 0 Then
            sender.text = 0
            MsgBox("Load can not be less than Zero")
        End If
        ' The converted value is written back so the box shows exactly the number that is passed
        ' on to getarray.
        sender.text = CInt(sender.text)
        ' The name carries the cell's load and month, and the text is converted to Integer for the
        ' receivedvalue parameter.
        getarray(sender.name, sender.text)
    End Sub
    ''' <summary>
    ''' Decodes the cell position from a name of the form txt_Time_LLLMM by skipping the
    ''' nine-character prefix and reading three digits of load, then two of month. For example,
    ''' txt_Time_07005 gives load 70 and month 5, so the value goes into Time_70(Cindex, 5). Only
    ''' the chiller selected by Cindex is updated.
    ''' </summary>
    Sub getarray(ByVal receivedname As String, ByVal receivedvalue As Integer)
        Dim LoadNum As String 'Load level taken from the textbox name
        LoadNum = CInt(receivedname.Substring(9, 3))
        Dim MonthStr As String
        MonthStr = CInt(receivedname.Substring(12, 2))
        ' SenderMonthNum must be set here because AddLoads reads it to pick the month to total.
        SenderMonthNum = CInt(MonthStr)
        SenderLoadNum = CInt(LoadNum)
        ' A load that is not a multiple of 10 from 0 to 100 matches no case, so nothing is stored,
        ' but the total is still recomputed.
        Select Case SenderLoadNum 'Assigns the textbox value to the right time% array
            Case Is = 0
                Time_0(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 10
                Time_10(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 20
                Time_20(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 30
                Time_30(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 40
                Time_40(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 50
                Time_50(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 60
                Time_60(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 70
                Time_70(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 80
                Time_80(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 90
                Time_90(Cindex, SenderMonthNum) = receivedvalue
            Case Is = 100
                Time_100(Cindex, SenderMonthNum) = receivedvalue
        End Select
        ' Any exception raised while totalling or updating the total box is caught and reported
        ' with this message instead of escaping the focus event.
        Try
            AddLoads()
        Catch
            MsgBox("The Sum of Percentage time spent at each load should be 100%")
        End Try
    End Sub
    ''' <summary>
    ''' Adds the eleven time percentages of month SenderMonthNum for chiller Cindex, keeps the sum
    ''' in totalload, and writes it into the txt_Total box whose name ends in that month number; for
    ''' example, month 4 updates txt_Total4. Callers must set SenderMonthNum first.
    ''' </summary>
    Sub AddLoads()
        Dim sum As Single
        sum = (Time_0(Cindex, SenderMonthNum) + Time_10(Cindex, SenderMonthNum) + Time_20(Cindex, SenderMonthNum) + Time_30(Cindex, SenderMonthNum) + Time_40(Cindex, SenderMonthNum) + Time_50(Cindex, SenderMonthNum) + Time_60(Cindex, SenderMonthNum) + Time_70(Cindex, SenderMonthNum) + Time_80(Cindex, SenderMonthNum) + Time_90(Cindex, SenderMonthNum) + Time_100(Cindex, SenderMonthNum))
        totalload(SenderMonthNum) = sum
        ' Only the pass whose i equals SenderMonthNum does anything, so exactly one box is
        ' updated. Passing True to Controls.Find makes it search nested containers as well.
        For i = 0 To 11
            If SenderMonthNum = i Then
                Dim fcs As String = "txt_Total" & (i)
                Dim tb() As Control = Controls.Find(fcs, True)
                ' Changing this text raises txt_Total_TextChanged, which recolours the box.
                tb(0).Text = totalload(SenderMonthNum)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Colours a month total green when it is exactly 100 and red otherwise; AddLoads writes the
    ''' text. For example, cell values 30, 50 and 10 give 90 and a red box.
    ''' </summary>
    Private Sub txt_Total_TextChanged(ByVal sender As System.Windows.Forms.TextBox, ByVal e As System.EventArgs) Handles txt_Total11.TextChanged, txt_Total9.TextChanged, txt_Total10.TextChanged, txt_Total8.TextChanged, txt_Total7.TextChanged, txt_Total6.TextChanged, txt_Total5.TextChanged, txt_Total4.TextChanged, txt_Total3.TextChanged, txt_Total2.TextChanged, txt_Total1.TextChanged, txt_Total0.TextChanged

        If CInt(sender.Text) <> 100 Then
            sender.BackColor = Color.Red
        Else
            sender.BackColor = Color.Green
        End If
    End Sub

    Private Sub cmd_CopyMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_CopyMonth00.Click, cmd_CopyMonth08.Click, cmd_CopyMonth09.Click, cmd_CopyMonth10.Click, cmd_CopyMonth01.Click, cmd_CopyMonth11.Click, cmd_CopyMonth02.Click, cmd_CopyMonth03.Click, cmd_CopyMonth04.Click, cmd_CopyMonth05.Click, cmd_CopyMonth06.Click, cmd_CopyMonth07.Click
        ' The button name is cmd_CopyMonth followed by a two-digit month, so the 13-character
        ' prefix is skipped; cmd_CopyMonth07 copies month 7.
        SenderMonthNum = CInt(sender.name.Substring(13, 2))
        ' Copies the current chiller's eleven values for that month into the Time_0To100 buffer,
        ' with index k holding the load 10*k. Nothing on screen changes.
        Time_0To100(0) = CInt(Time_0(Cindex, SenderMonthNum))
        Time_0To100(1) = CInt(Time_10(Cindex, SenderMonthNum))
        Time_0To100(2) = CInt(Time_20(Cindex, SenderMonthNum))
        Time_0To100(3) = CInt(Time_30(Cindex, SenderMonthNum))
        Time_0To100(4) = CInt(Time_40(Cindex, SenderMonthNum))
        Time_0To100(5) = CInt(Time_50(Cindex, SenderMonthNum))
        Time_0To100(6) = CInt(Time_60(Cindex, SenderMonthNum))
        Time_0To100(7) = CInt(Time_70(Cindex, SenderMonthNum))
        Time_0To100(8) = CInt(Time_80(Cindex, SenderMonthNum))
        Time_0To100(9) = CInt(Time_90(Cindex, SenderMonthNum))
        Time_0To100(10) = CInt(Time_100(Cindex, SenderMonthNum))
    End Sub

    Private Sub cmd_PasteMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_PasteMonth00.Click, cmd_PasteMonth08.Click, cmd_PasteMonth09.Click, cmd_PasteMonth10.Click, cmd_PasteMonth01.Click, cmd_PasteMonth11.Click, cmd_PasteMonth02.Click, cmd_PasteMonth03.Click, cmd_PasteMonth04.Click, cmd_PasteMonth05.Click, cmd_PasteMonth06.Click, cmd_PasteMonth07.Click
        ' The 14-character prefix cmd_PasteMonth is skipped to read the target month. The buffer
        ' holds whatever the last copy put there.
        SenderMonthNum = CInt(sender.name.Substring(14, 2))
        ' Writes the buffer into the arrays for the target month of chiller Cindex.
        Time_0(Cindex, SenderMonthNum) = Time_0To100(0)
        Time_10(Cindex, SenderMonthNum) = Time_0To100(1)
        Time_20(Cindex, SenderMonthNum) = Time_0To100(2)
        Time_30(Cindex, SenderMonthNum) = Time_0To100(3)
        Time_40(Cindex, SenderMonthNum) = Time_0To100(4)
        Time_50(Cindex, SenderMonthNum) = Time_0To100(5)
        Time_60(Cindex, SenderMonthNum) = Time_0To100(6)
        Time_70(Cindex, SenderMonthNum) = Time_0To100(7)
        Time_80(Cindex, SenderMonthNum) = Time_0To100(8)
        Time_90(Cindex, SenderMonthNum) = Time_0To100(9)
        Time_100(Cindex, SenderMonthNum) = Time_0To100(10)

        ' The grid boxes are then refreshed so the display matches the arrays. Setting Text in
        ' code does not raise LostFocus, so the pasted values are not validated again.
        Dim Load As String = "000"
        Dim MonthName As String = "000"
        For i = 0 To 11
            If SenderMonthNum = i Then
                ' Builds the two-digit month part of the box name.
                Select Case SenderMonthNum ' Determines which string to assign to textbox name
                    Case Is = 0
                        MonthName = "00"
                    Case Is = 1
                        MonthName = "01"
                    Case Is = 2
                        MonthName = "02"
                    Case Is = 3
                        MonthName = "03"
                    Case Is = 4
                        MonthName = "04"
                    Case Is = 5
                        MonthName = "05"
                    Case Is = 6
                        MonthName = "06"
                    Case Is = 7
                        MonthName = "07"
                    Case Is = 8
                        MonthName = "08"
                    Case Is = 9
                        MonthName = "09"
                    Case Is = 10
                        MonthName = "10"
                    Case Is = 11
                        MonthName = "11"
                End Select
                ' For each load level, builds the three-digit load part of the box name.
                For j = 0 To 100 Step 10
                    Select Case j ' Determines which string to assign to textbox name
                        Case Is = 0
                            Load = "000"
                        Case Is = 10
                            Load = "010"
                        Case Is = 20
                            Load = "020"
                        Case Is = 30
                            Load = "030"
                        Case Is = 40
                            Load = "040"
                        Case Is = 50
                            Load = "050"
                        Case Is = 60
                            Load = "060"
                        Case Is = 70
                            Load = "070"
                        Case Is = 80
                            Load = "080"
                        Case Is = 90
                            Load = "090"
                        Case Is = 100
                            Load = "100"
                    End Select
                    ' For example, month 3 and load 50 give txt_Time_05003, and CInt("050") / 10 =
                    ' 5 selects Time_0To100(5).
                    Dim fcs As String = "txt_Time_" & (Load) & (MonthName)
                    Dim tb() As Control = Controls.Find(fcs, True)
                    tb(0).Text = CStr(Time_0To100((CInt(Load) / 10)))
                Next
            End If
        Next
        ' SenderMonthNum still holds the target month, so the pasted month's total is recomputed
        ' and recoloured.
        AddLoads()
    End Sub

    ''' <summary>
    ''' Walks the months in order, recomputing each total for chiller Cindex, and stops at the first
    ''' month that is not exactly 100, leaving TotalLoadOK as "No"; otherwise it sets it to "Yes".
    ''' Only the chiller selected by Cindex is checked. SenderMonthNum is left at the last month
    ''' examined.
    ''' </summary>
    Sub VerifyTotalLoads()
        'Forces the load to equal 100%
        For kMonth = 0 To 11
            SenderMonthNum = kMonth
            AddLoads()

            If (totalload(kMonth) <> 100) Then
                MsgBox("Total % Load Should 100%")
                TotalLoadOK = "No"
                Exit Sub
            End If
        Next
        TotalLoadOK = "Yes"
    End Sub

    ''' <summary>
    ''' The calculation runs only once every month of the current chiller totals 100. The rest of
    ''' the flow works on the shared arrays.
    ''' </summary>
    Private Sub cmd_Output_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_Output.Click
        Counter = 0
        VerifyTotalLoads()
        If (TotalLoadOK = "Yes") Then
            ' When Chiller_YN is "No", the schedule entered for chiller 0 is copied to every
            ' chiller from 0 to NC - 1.
            If (Chiller_YN = "No") Then
                For Chiller = 0 To (NC - 1)
                    For MonthNum2 = 0 To 11
                        Time_0(Chiller, MonthNum2) = Time_0(0, MonthNum2)
                        Time_10(Chiller, MonthNum2) = Time_10(0, MonthNum2)
                        Time_20(Chiller, MonthNum2) = Time_20(0, MonthNum2)
                        Time_30(Chiller, MonthNum2) = Time_30(0, MonthNum2)
                        Time_40(Chiller, MonthNum2) = Time_40(0, MonthNum2)
                        Time_50(Chiller, MonthNum2) = Time_50(0, MonthNum2)
                        Time_60(Chiller, MonthNum2) = Time_60(0, MonthNum2)
                        Time_70(Chiller, MonthNum2) = Time_70(0, MonthNum2)
                        Time_80(Chiller, MonthNum2) = Time_80(0, MonthNum2)
                        Time_90(Chiller, MonthNum2) = Time_90(0, MonthNum2)
                        Time_100(Chiller, MonthNum2) = Time_100(0, MonthNum2)
                    Next
                Next
            End If

            ' When Month_YN is "No", month 0 of each chiller is copied to all twelve months. This
            ' runs after the chiller copy, so when both answers are "No", chiller 0 month 0 fills
            ' the whole table.
            If (Month_YN = "No") Then
                For Chiller = 0 To (NC - 1)
                    For MonthNum2 = 0 To 11
                        Time_0(Chiller, MonthNum2) = Time_0(Chiller, 0)
                        Time_10(Chiller, MonthNum2) = Time_10(Chiller, 0)
                        Time_20(Chiller, MonthNum2) = Time_20(Chiller, 0)
                        Time_30(Chiller, MonthNum2) = Time_30(Chiller, 0)
                        Time_40(Chiller, MonthNum2) = Time_40(Chiller, 0)
                        Time_50(Chiller, MonthNum2) = Time_50(Chiller, 0)
                        Time_60(Chiller, MonthNum2) = Time_60(Chiller, 0)
                        Time_70(Chiller, MonthNum2) = Time_70(Chiller, 0)
                        Time_80(Chiller, MonthNum2) = Time_80(Chiller, 0)
                        Time_90(Chiller, MonthNum2) = Time_90(Chiller, 0)
                        Time_100(Chiller, MonthNum2) = Time_100(Chiller, 0)
                    Next
                Next
            End If
            ' CreateTime must run before the average is calculated, because the calculation reads
            ' only the Time array.
            CreateTime()
            CalculateWeightedAverageChillerLoads()
            ' The output and savings forms are shown before this form closes.
            Me.Hide()
            frm_OutputNew.Show()
            frm_Output.Show()
            frm_SavingsSummary.Show()
            Me.Close()
        Else
            ' The extra message is shown only when the shared MonthNum holds 11.
            If (MonthNum = 11) Then MsgBox("Total load must equal 100%")
        End If
    End Sub

    Sub CreateTime()
        'Copies the time % at each load (0 to 100% in steps of 10) into the 3D Time array,
        'indexed by chiller, month and load.
        For Chiller = 0 To (NC - 1)
            For MonthNum = 0 To 11
                Time(Chiller, MonthNum, 0) = Time_0(Chiller, MonthNum)
                Time(Chiller, MonthNum, 1) = Time_10(Chiller, MonthNum)
                Time(Chiller, MonthNum, 2) = Time_20(Chiller, MonthNum)
                Time(Chiller, MonthNum, 3) = Time_30(Chiller, MonthNum)
                Time(Chiller, MonthNum, 4) = Time_40(Chiller, MonthNum)
                Time(Chiller, MonthNum, 5) = Time_50(Chiller, MonthNum)
                Time(Chiller, MonthNum, 6) = Time_60(Chiller, MonthNum)
                Time(Chiller, MonthNum, 7) = Time_70(Chiller, MonthNum)
                Time(Chiller, MonthNum, 8) = Time_80(Chiller, MonthNum)
                Time(Chiller, MonthNum, 9) = Time_90(Chiller, MonthNum)
                Time(Chiller, MonthNum, 10) = Time_100(Chiller, MonthNum)
            Next
        Next
    End Sub

    Sub CalculateWeightedAverageChillerLoads()

        Dim ChillerLoad() As Single = New Single(4) {} ' Estimates must be less than 5 chillers
        Dim ChillerToPercent As Single

        'Calculates the average load
        '***Did not verify if this is average load on a yearly basis***, assumed that it was since we are verifying the weighted average chiller loads (final ouput of a year)

        For Chiller = 0 To (NC - 1)
            ' Each chiller's load starts from zero before it accumulates twelve months.
            ChillerLoad(Chiller) = 0
            For MonthNum = 0 To 11
                For i = 0 To 10 '(i = Time_% load)
                    Dim TimeLoad As Single = i
                    ' Each term is the time fraction times the load fraction i/10, averaged over
                    ' 12 months. A chiller that spends 50% of the time at 40% load and 50% at 80%
                    ' in every month gets 0.5*0.4 + 0.5*0.8 = 0.6, which is a fraction rather than
                    ' a percentage.
                    ChillerLoad(Chiller) = ChillerLoad(Chiller) + (Time(Chiller, MonthNum, i) / 100) * (TimeLoad / 10) / 12 'assume that the time percentages are equal in each month, for average load this is divided by 12
                Next

            Next
        Next

        'Calculates the Weighted Average Chiller Load based on the chiller loads that were
        'calculated above by the Percent of total tonnage each chiller has, and gives one
        'number that is the total tonnage of the cooling

        WeightedAverageChillerLoad = 0
        ' The total capacity of chillers 0 to NC - 1 is the denominator of each chiller's share.
        ChillerTonnageTotal = GetChillerTonnageTotal()

        For Chiller = 0 To (NC - 1)
            ChillerToPercent = Capacity(Chiller)
            ' Each chiller's average load is weighted by its share of total capacity. With
            ' capacities 300 and 100 and loads 0.6 and 0.2, the result is (180 + 20) / 400 = 0.5.
            WeightedAverageChillerLoad = WeightedAverageChillerLoad + ChillerLoad(Chiller) * ChillerToPercent / (ChillerTonnageTotal)
        Next


    End Sub

    ''' <summary>
    ''' Sums Capacity over the NC chillers. The function has no declared return type, so the Single
    ''' total is returned as Object and converted when the caller assigns it.
    ''' </summary>
    Private Function GetChillerTonnageTotal()
        Dim ChillerTonnage As Single = 0
        For ChillerNum = 0 To (NC - 1)
            ChillerTonnage = ChillerTonnage + Capacity(ChillerNum)
        Next
        Return ChillerTonnage
    End Function

    Sub LoadSavedLoadScheduleData()
        Dim MonthCounter As Integer
        If (Month_YN = "Yes") Then
            MonthCounter = 11
        Else
            MonthCounter = 0 'If not, only fill out a row (x,0)
        End If

    End Sub


End Class
