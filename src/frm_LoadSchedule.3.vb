' Edits a grid of percentage-of-time entries, one text box per load step (0 to 100 in tens) and
' month (0 to 11), kept in eleven shared arrays Time_0 to Time_100 indexed by Cindex and month.
' Leaving a box validates it and getarray stores it, then AddLoads refreshes that month's total
' box, which turns green only at exactly 100. Copy and paste buttons move a month's eleven values
' through the shared Time_0To100 buffer. The output button requires every month to total 100,
' spreads schedules according to the Yes/No flags, packs them into Time and computes the
' capacity-weighted average load.
Partial Public Class frm_LoadSchedule
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box's name carries its position: "txt_Time_" is nine characters, followed by three load
    ''' digits and two month digits, so txt_Time_03005 is 30% load in month 5. Empty text becomes 0,
    ''' and anything that is not a whole number from 0 to 100 is reset to 0 after a message, so
    ''' getarray only receives an integer in that range.
    ''' </summary>
    Private Sub txt_Time_00_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Time_10011.LostFocus, txt_Time_09011.LostFocus, txt_Time_08011.LostFocus, txt_Time_07011.LostFocus, txt_Time_06011.LostFocus, txt_Time_05011.LostFocus, txt_Time_04011.LostFocus, txt_Time_03011.LostFocus, txt_Time_02011.LostFocus, txt_Time_01011.LostFocus, txt_Time_00011.LostFocus, txt_Time_10009.LostFocus, txt_Time_09009.LostFocus, txt_Time_08009.LostFocus, txt_Time_07009.LostFocus, txt_Time_06009.LostFocus, txt_Time_05009.LostFocus, txt_Time_04009.LostFocus, txt_Time_03009.LostFocus, txt_Time_02009.LostFocus, txt_Time_01009.LostFocus, txt_Time_00009.LostFocus, txt_Time_10010.LostFocus, txt_Time_09010.LostFocus, txt_Time_08010.LostFocus, txt_Time_07010.LostFocus, txt_Time_06010.LostFocus, txt_Time_05010.LostFocus, txt_Time_04010.LostFocus, txt_Time_03010.LostFocus, txt_Time_02010.LostFocus, txt_Time_01010.LostFocus, txt_Time_00010.LostFocus, txt_Time_10008.LostFocus, txt_Time_09008.LostFocus, txt_Time_08008.LostFocus, txt_Time_07008.LostFocus, txt_Time_06008.LostFocus, txt_Time_05008.LostFocus, txt_Time_04008.LostFocus, txt_Time_03008.LostFocus, txt_Time_02008.LostFocus, txt_Time_01008.LostFocus, txt_Time_00008.LostFocus, txt_Time_10007.LostFocus, txt_Time_09007.LostFocus, txt_Time_08007.LostFocus, txt_Time_07007.LostFocus, txt_Time_06007.LostFocus, txt_Time_05007.LostFocus, txt_Time_04007.LostFocus, txt_Time_03007.LostFocus, txt_Time_02007.LostFocus, txt_Time_01007.LostFocus, txt_Time_00007.LostFocus, txt_Time_10006.LostFocus, txt_Time_09006.LostFocus, txt_Time_08006.LostFocus, txt_Time_07006.LostFocus, txt_Time_06006.LostFocus, txt_Time_05006.LostFocus, txt_Time_04006.LostFocus, txt_Time_03006.LostFocus, txt_Time_02006.LostFocus, txt_Time_01006.LostFocus, txt_Time_00006.LostFocus, txt_Time_10005.LostFocus, txt_Time_09005.LostFocus, txt_Time_08005.LostFocus, txt_Time_07005.LostFocus, txt_Time_06005.LostFocus, txt_Time_05005.LostFocus, txt_Time_04005.LostFocus, txt_Time_03005.LostFocus, txt_Time_02005.LostFocus, txt_Time_01005.LostFocus, txt_Time_00005.LostFocus, txt_Time_10004.LostFocus, txt_Time_09004.LostFocus, txt_Time_08004.LostFocus, txt_Time_07004.LostFocus, txt_Time_06004.LostFocus, txt_Time_05004.LostFocus, txt_Time_04004.LostFocus, txt_Time_03004.LostFocus, txt_Time_02004.LostFocus, txt_Time_01004.LostFocus, txt_Time_00004.LostFocus, txt_Time_10003.LostFocus, txt_Time_09003.LostFocus, txt_Time_08003.LostFocus, txt_Time_07003.LostFocus, txt_Time_06003.LostFocus, txt_Time_05003.LostFocus, txt_Time_04003.LostFocus, txt_Time_03003.LostFocus, txt_Time_02003.LostFocus, txt_Time_01003.LostFocus, txt_Time_00003.LostFocus, txt_Time_10002.LostFocus, txt_Time_09002.LostFocus, txt_Time_08002.LostFocus, txt_Time_07002.LostFocus, txt_Time_06002.LostFocus, txt_Time_05002.LostFocus, txt_Time_04002.LostFocus, txt_Time_03002.LostFocus, txt_Time_02002.LostFocus, txt_Time_01002.LostFocus, txt_Time_00002.LostFocus, txt_Time_10001.LostFocus, txt_Time_09001.LostFocus, txt_Time_08001.LostFocus, txt_Time_07001.LostFocus, txt_Time_06001.LostFocus, txt_Time_05001.LostFocus, txt_Time_04001.LostFocus, txt_Time_03001.LostFocus, txt_Time_02001.LostFocus, txt_Time_01001.LostFocus, txt_Time_00001.LostFocus, txt_Time_10000.LostFocus, txt_Time_09000.LostFocus, txt_Time_08000.LostFocus, txt_Time_07000.LostFocus, txt_Time_06000.LostFocus, txt_Time_05000.LostFocus, txt_Time_04000.LostFocus, txt_Time_03000.LostFocus, txt_Time_02000.LostFocus, txt_Time_01000.LostFocus, txt_Time_00000.LostFocus
        Dim chknumtxt As Integer
        'verify number is integer and if number is less than zero
        ' passing name and value 
        If sender.text = "" Then
            sender.text = 0
        End If
        If Integer.TryParse(sender.Text, chknumtxt) = False OrElse chknumtxt < 0 OrElse chknumtxt > 100 Then
            MessageBox.Show("Please Enter a Number from 1 to 100")
            sender.text = 0
        End If

        If sender.text < 0 Then
            sender.text = 0
            MsgBox("Load can not be less than Zero")
        Else
        End If
        ' Writing the parsed value back normalizes the display, so an entry such as "007" shows as
        ' "7".
        sender.text = CInt(sender.text)

        ' The name tells getarray which array and month to update, and the text is converted to
        ' Integer on the way in.
        getarray(sender.name, sender.text)
    End Sub
    ''' <summary>
    ''' Maps a box name to its array slot: Substring(9, 3) holds the load and Substring(12, 2) the
    ''' month, so txt_Time_10011 sets Time_100(Cindex, 11). SenderMonthNum is left pointing at that
    ''' month, which AddLoads relies on to know which total to rebuild.
    ''' </summary>
    Sub getarray(ByVal receivedname As String, ByVal receivedvalue As Integer)
        Dim MonthString As String
        Dim LoadString As String

        LoadString = CInt(receivedname.Substring(9, 3))
        MonthString = CInt(receivedname.Substring(12, 2))

        SenderMonthNum = CInt(MonthString)
        SenderLoadNum = CInt(LoadString)
        ' Only multiples of ten from 0 to 100 have a case; any other load digits update no array,
        ' though the month total is still recomputed.
        Select Case SenderLoadNum
            Case 0
                ' Cindex picks the first dimension, the same dimension cmd_Output_Click walks as
                ' Chiller from 0 to NC - 1, so edits on the form affect only that one row.
                Time_0(Cindex, SenderMonthNum) = receivedvalue
            Case 10
                Time_10(Cindex, SenderMonthNum) = receivedvalue
            Case 20
                Time_20(Cindex, SenderMonthNum) = receivedvalue
            Case 30
                Time_30(Cindex, SenderMonthNum) = receivedvalue
            Case 40
                Time_40(Cindex, SenderMonthNum) = receivedvalue
            Case 50
                Time_50(Cindex, SenderMonthNum) = receivedvalue
            Case 60
                Time_60(Cindex, SenderMonthNum) = receivedvalue
            Case 70
                Time_70(Cindex, SenderMonthNum) = receivedvalue
            Case 80
                Time_80(Cindex, SenderMonthNum) = receivedvalue
            Case 90
                Time_90(Cindex, SenderMonthNum) = receivedvalue
            Case 100
                Time_100(Cindex, SenderMonthNum) = receivedvalue

        End Select

        ' Any exception raised while totaling or updating the total box is caught here and
        ' reported with the 100% message instead of leaving the LostFocus handler.
        Try
            AddLoads()
        Catch
            MsgBox("The Sum of Percentage time spent at each load should be 100%")
        End Try
    End Sub
    ''' <summary>
    ''' Sums the eleven load arrays for month SenderMonthNum in row Cindex, stores the result in
    ''' totalload and writes it to that month's total box; entries of 20, 30 and 50 at three loads
    ''' give 100. Callers must set SenderMonthNum first.
    ''' </summary>
    Sub AddLoads()
        Dim ControlArray() As Control
        Dim ControlName As String
        totalload(SenderMonthNum) = Time_0(Cindex, SenderMonthNum) + Time_10(Cindex, SenderMonthNum) + _
        Time_20(Cindex, SenderMonthNum) + Time_30(Cindex, SenderMonthNum) + Time_40(Cindex, SenderMonthNum) + _
        Time_50(Cindex, SenderMonthNum) + Time_60(Cindex, SenderMonthNum) + Time_70(Cindex, SenderMonthNum) + _
        Time_80(Cindex, SenderMonthNum) + Time_90(Cindex, SenderMonthNum) + Time_100(Cindex, SenderMonthNum)

        'displays total on the form

        For SumIndex = 0 To 11
            ' Only the pass whose index equals the month does anything, so one box is updated.
            ' Total boxes are named without zero padding, for example txt_Total5, unlike the time
            ' boxes.
            If SenderMonthNum = SumIndex Then
                ControlName = "txt_Total" & SumIndex
                ' Find with True searches nested containers too; element 0 is read directly, so if
                ' no box has that name the indexing throws.
                ControlArray = Controls.Find(ControlName, True) 'returns an array 
                ' Setting Text raises txt_Total_TextChanged, which recolors the box.
                ControlArray(0).Text = totalload(SenderMonthNum)
            Else
            End If
        Next SumIndex
    End Sub


    ''' <summary>
    ''' Red marks any total other than exactly 100 and green marks 100; the text must convert with
    ''' CInt, which holds for the numeric totals AddLoads writes.
    ''' </summary>
    Private Sub txt_Total_TextChanged(ByVal sender As System.Windows.Forms.TextBox, ByVal e As System.EventArgs) Handles txt_Total0.TextChanged, txt_Total1.TextChanged, txt_Total2.TextChanged, txt_Total3.TextChanged, txt_Total4.TextChanged, txt_Total5.TextChanged, txt_Total6.TextChanged, txt_Total7.TextChanged, txt_Total8.TextChanged, txt_Total9.TextChanged, txt_Total10.TextChanged, txt_Total11.TextChanged

        If CInt(sender.Text) <> 100 Then
            sender.BackColor = Color.Red
        Else
            sender.BackColor = Color.Green
        End If

    End Sub

    'clipboard is to copy and paste between
    'months, this way dont have to manually enter same
    'data for months that are similar or the same.
    'it saves time
    Private Sub cmd_CopyMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_CopyMonth11.Click, cmd_CopyMonth10.Click, cmd_CopyMonth09.Click, cmd_CopyMonth08.Click, cmd_CopyMonth07.Click, cmd_CopyMonth06.Click, cmd_CopyMonth05.Click, cmd_CopyMonth04.Click, cmd_CopyMonth03.Click, cmd_CopyMonth02.Click, cmd_CopyMonth01.Click, cmd_CopyMonth00.Click
        ' "cmd_CopyMonth" is thirteen characters, so the two digits after it are the month, and
        ' cmd_CopyMonth07 copies month 7. Buffer slot n holds load n × 10, taken from the row
        ' Cindex has at click time.
        SenderMonthNum = sender.name.Substring(13, 2)
        Time_0To100(0) = Time_0(Cindex, SenderMonthNum) : Time_0To100(1) = Time_10(Cindex, SenderMonthNum)
        Time_0To100(2) = Time_20(Cindex, SenderMonthNum) : Time_0To100(3) = Time_30(Cindex, SenderMonthNum)
        Time_0To100(4) = Time_40(Cindex, SenderMonthNum) : Time_0To100(5) = Time_50(Cindex, SenderMonthNum)
        Time_0To100(6) = Time_60(Cindex, SenderMonthNum) : Time_0To100(7) = Time_70(Cindex, SenderMonthNum)
        Time_0To100(8) = Time_80(Cindex, SenderMonthNum) : Time_0To100(9) = Time_90(Cindex, SenderMonthNum)
        Time_0To100(10) = Time_100(Cindex, SenderMonthNum)

    End Sub
    ''' <summary>
    ''' Writes the buffered eleven values into the month named after "cmd_PasteMonth" (fourteen
    ''' characters) for whatever row Cindex has now, so values copied under one Cindex value land in
    ''' another if it changed in between. The buffer is not cleared, so one copy can be pasted into
    ''' many months.
    ''' </summary>
    Private Sub cmd_PasteMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_PasteMonth11.Click, cmd_PasteMonth10.Click, cmd_PasteMonth09.Click, cmd_PasteMonth08.Click, cmd_PasteMonth07.Click, cmd_PasteMonth06.Click, cmd_PasteMonth05.Click, cmd_PasteMonth04.Click, cmd_PasteMonth03.Click, cmd_PasteMonth02.Click, cmd_PasteMonth01.Click, cmd_PasteMonth00.Click
        Dim MonthFormatted As String
        Dim LoadFormatted As String
        Dim ControlName As String
        Dim ControlArray() As Control
        Dim LoadIndex As Integer
        Dim MonthIndex As Integer
        'paste will be the current cindex, that field retrieves the corresponding month and load. 
        SenderMonthNum = sender.name.Substring(14, 2)

        ' The arrays are updated directly here because setting a box's Text below does not raise
        ' LostFocus, so getarray never runs for pasted values.
        Time_0(Cindex, SenderMonthNum) = Time_0To100(0) : Time_10(Cindex, SenderMonthNum) = Time_0To100(1)
        Time_20(Cindex, SenderMonthNum) = Time_0To100(2) : Time_30(Cindex, SenderMonthNum) = Time_0To100(3)
        Time_40(Cindex, SenderMonthNum) = Time_0To100(4) : Time_50(Cindex, SenderMonthNum) = Time_0To100(5)
        Time_60(Cindex, SenderMonthNum) = Time_0To100(6) : Time_70(Cindex, SenderMonthNum) = Time_0To100(7)
        Time_80(Cindex, SenderMonthNum) = Time_0To100(8) : Time_90(Cindex, SenderMonthNum) = Time_0To100(9)
        Time_100(Cindex, SenderMonthNum) = Time_0To100(10)

        'make a for loop with the values that are increments of 10
        'the reason it is formatted is beacuse the fields are named a certain way

        MonthFormatted = "000" : LoadFormatted = "000"

        For MonthIndex = 0 To 11
            If SenderMonthNum = MonthIndex Then
                ' LoadFormatted receives the two-digit month and MonthFormatted, below, the
                ' three-digit load, which together rebuild names in the load-then-month order
                ' getarray parses.
                Select Case SenderMonthNum
                    Case 0
                        LoadFormatted = "00"
                    Case 1
                        LoadFormatted = "01"
                    Case 2
                        LoadFormatted = "02"
                    Case 3
                        LoadFormatted = "03"
                    Case 4
                        LoadFormatted = "04"
                    Case 5
                        LoadFormatted = "05"
                    Case 6
                        LoadFormatted = "06"
                    Case 7
                        LoadFormatted = "07"
                    Case 8
                        LoadFormatted = "08"
                    Case 9
                        LoadFormatted = "09"
                    Case 10
                        LoadFormatted = "10"
                    Case 11
                        LoadFormatted = "11"

                End Select
                For LoadIndex = 0 To 100 Step 10
                    Select Case LoadIndex
                        Case 0
                            MonthFormatted = "000"
                        Case 10
                            MonthFormatted = "010"
                        Case 20
                            MonthFormatted = "020"
                        Case 30
                            MonthFormatted = "030"
                        Case 40
                            MonthFormatted = "040"
                        Case 50
                            MonthFormatted = "050"
                        Case 60
                            MonthFormatted = "060"
                        Case 70
                            MonthFormatted = "070"
                        Case 80
                            MonthFormatted = "080"
                        Case 90
                            MonthFormatted = "090"
                        Case 100
                            MonthFormatted = "100"
                    End Select

                    ' For month 5 at load 30 this builds txt_Time_03005.
                    ControlName = "txt_Time_" & MonthFormatted & LoadFormatted
                    ControlArray = Controls.Find(ControlName, True) 'returns an array
                    ' CInt("030") / 10 gives 3, the buffer slot holding the 30% value.
                    ControlArray(0).Text = Time_0To100(CInt(MonthFormatted) / 10)
                Next LoadIndex

            Else
            End If

        Next MonthIndex

        'add up totals and display them
        AddLoads()

    End Sub
    ''' <summary>
    ''' Recomputes and displays each month's total for row Cindex in order and stops at the first
    ''' month that is not 100, leaving TotalLoadOK as "No"; it ends as "Yes" only when all twelve
    ''' months total exactly 100. It changes SenderMonthNum as a side effect, and unlike getarray it
    ''' does not catch exceptions from AddLoads.
    ''' </summary>
    Sub VerifyTotalLoads()
        For LoadSchedIndex = 0 To 11
            SenderMonthNum = LoadSchedIndex
            AddLoads()
            If totalload(LoadSchedIndex) <> 100 Then
                MsgBox("Total % Load Should 100%")
                TotalLoadOK = "No"
                Exit For
            Else
                TotalLoadOK = "Yes"
            End If
        Next LoadSchedIndex
    End Sub
    ''' <summary>
    ''' Proceeds only when VerifyTotalLoads approves row Cindex; other rows are not checked before
    ''' being used.
    ''' </summary>
    Private Sub cmd_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Output.Click
        Counter = 0
        VerifyTotalLoads()
        'saves load schedule  if there is no error in entries
        If TotalLoadOK = "Yes" Then


            '----------
            'this part deals with if the user specifies that the load schedule
            'is the same for all chillers or for all months
            If Chiller_YN = "No" Then
                ' With Chiller_YN "No", row 0 is copied over every row up to NC - 1 for all twelve
                ' months.
                For Chiller = 0 To NC - 1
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
                    Next MonthNum2
                Next Chiller
            End If

            ' With Month_YN "No", each row's month 0 is copied to months 1 to 11. This runs after
            ' the row copy, so when both flags are "No" every row and month ends up with row 0's
            ' month 0 schedule.
            If Month_YN = "No" Then
                For Chiller = 0 To NC - 1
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
                    Next MonthNum2
                Next Chiller
            End If

            ' CreateTime must run first, because the average reads only the packed Time array.
            CreateTime()

            CalculateWeightedAverageChillerLoads()

            ' frm_Output is shown before this form is closed.
            Me.Hide() : frm_Output.Show() : Close()

        Else
            ' The extra message depends on the shared MonthNum being 11 at this moment;
            ' VerifyTotalLoads has already shown its own.
            If MonthNum = 11 Then
                MsgBox("Total load must equal 100%")
            Else
            End If
        End If

    End Sub
    'create one variable to represent total time vs load for chillers
    Sub CreateTime()
        ' Third index n of Time holds the percentage of time at load n × 10, so Time(c, m, 3)
        ' equals Time_30(c, m).
        For Chiller = 0 To NC - 1
            ' The shared MonthNum is the loop counter here, so it is left at 12 when the loop
            ' finishes.
            For MonthNum = 0 To 11

                'asign variables holding all times and loads to a singe variable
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

            Next MonthNum
        Next Chiller

    End Sub

    ''' <summary>
    ''' Each chiller's average load is the sum over months and load steps of Time / 100 × (step /
    ''' 10) / 12, a fraction from 0 to 1. A chiller spending 50% of each month at 60% load and 50%
    ''' at 80% gives 0.5 × 0.6 + 0.5 × 0.8 = 0.7 per month, and twelve such months average to 0.7.
    ''' The plant value weights these by capacity: capacities 300 and 100 with averages 0.7 and 0.5
    ''' give (210 + 50) / 400 = 0.65.
    ''' </summary>
    Sub CalculateWeightedAverageChillerLoads()

        'Variables
        Dim LoadIndex As Integer
        Dim ChillerCapacity As Single
        Dim LoadPercent_Percent As Single
        ' Has room for five chillers, indexes 0 to 4.
        Dim AverageLoadTotal() As Single = New Single(4) {}

        'sum up the fraction of load multiplied by the time for 1 month
        For Chiller = 0 To NC - 1
            AverageLoadTotal(Chiller) = 0.0F
            For MonthNum = 0 To 11
                For LoadIndex = 0 To 10
                    LoadPercent_Percent = LoadIndex
                    AverageLoadTotal(Chiller) = AverageLoadTotal(Chiller) + Time(Chiller, MonthNum, LoadIndex) / 100.0F * (LoadPercent_Percent / 10.0F) / 12.0F
                Next LoadIndex
            Next MonthNum
        Next Chiller

        'Now that we have the weighted average load for each chiller,
        'we can determine the weighted average chiller load and the total
        'cooling capacity of the chiller system.
        'Weighted average load for each chiller is 
        'a function of the time spent running at different loads (calculated above).
        'Weighted average chiller load for plant = sum of Chiller[Chiller].capacityxAverageLoad[Chiller]/ChillerTonnageTotal


        WeightedAverageChillerLoad = 0.0F  'initialize this to zero

        ChillerTonnageTotal = GetChillerTonnageTotal()

        For Chiller = 0 To NC - 1
            ChillerCapacity = Capacity(Chiller)
            WeightedAverageChillerLoad = WeightedAverageChillerLoad + AverageLoadTotal(Chiller) * ChillerCapacity / ChillerTonnageTotal
        Next Chiller

    End Sub
    ''' <summary>
    ''' Sums Variables.Capacity over the first NC chillers; with no declared return type the Single
    ''' total is returned as an Object.
    ''' </summary>
    Private Function GetChillerTonnageTotal()
        'Variables
        Dim Chiller2 As Integer
        Dim CapacityTotal As Single = 0.0F
        For Chiller2 = 0 To NC - 1
            CapacityTotal = CapacityTotal + Variables.Capacity(Chiller2)
        Next Chiller2

        Return CapacityTotal

    End Function
    'to add data when reloading
    Sub LoadSavedLoadScheduleData()
        Dim StartMonth As Integer
        'If user specifies months are the same, then
        'only read and load data in first month

        If Month_YN = "Yes" Then
            StartMonth = 11
        Else
            StartMonth = 0 ' start at month zero
        End If

    End Sub

    ''' <summary>
    ''' Shows the help form frm_HelpLoadSchedule.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        frm_HelpLoadSchedule.Visible = True
    End Sub
End Class
