' Builds the building's operating schedule and the weather seen during operating hours. Form load
' reads the location's hourly weather file and writes it out. It then turns each day's start and
' finish times into a count of occupied days per hour of the week, scales those counts to each
' month, and flags each of the 8760 hours of the year on or off, capped by the month's occupied
' hours, before writing the flags out. Finally it repeats the month-by-hour DB and WB values by
' those occupied-hour counts and tallies them into one-degree bins from 30 to 120, per month and
' for the year. All inputs and results live in the shared Variables module.
Imports System.IO
Public Class frm_CallSchedule

    Dim TempDBarray(8800) As Single
    Dim TempWBarray(8800) As Single
    ''' <summary>
    ''' Class-level indexes shared by all loops in the Load handler, so each loop sets its own
    ''' starting value before use.
    ''' </summary>
    Dim MonthNum, DataStart, DataFinish As Integer
    Dim j, DayNum, HourNum, HourYear As Integer
    Dim i, m, MonthDay, DayMonthStart As Integer
    Dim MonthMultC As Single
    Dim OldStop, NewStop, Counter As Integer
    ''' <summary>
    ''' MonthStop holds how many operating-hour entries each month's expansion produced and bounds
    ''' that month's binning loop.
    ''' </summary>
    Dim BinNum, MonthStop(11) As Integer

    ''' <summary>
    ''' Working directory captured when the form is created; the weather file is read from its
    ''' WEATHER subfolder.
    ''' </summary>
    Dim path As String = System.IO.Directory.GetCurrentDirectory()


    Private Sub frm_CallSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        ' Runs first because ExportWeatherToTextFile writes the hourly arrays this fills.
        LoadWeatherData8760()

        For MonthNum = 0 To 11

            If MonthNum = 0 Then
                DataStart = 0
                DataFinish = 23
            ElseIf MonthNum = 1 Then
                DataStart = 24
                DataFinish = 47
            ElseIf MonthNum = 2 Then
                DataStart = 48
                DataFinish = 71
            ElseIf MonthNum = 3 Then
                DataStart = 72
                DataFinish = 95
            ElseIf MonthNum = 4 Then
                DataStart = 96
                DataFinish = 119
            ElseIf MonthNum = 5 Then
                DataStart = 120
                DataFinish = 143
            ElseIf MonthNum = 6 Then
                DataStart = 144
                DataFinish = 167
            ElseIf MonthNum = 7 Then
                DataStart = 168
                DataFinish = 191
            ElseIf MonthNum = 8 Then
                DataStart = 192
                DataFinish = 215
            ElseIf MonthNum = 9 Then
                DataStart = 216
                DataFinish = 239
            ElseIf MonthNum = 10 Then
                DataStart = 240
                DataFinish = 263
            ElseIf MonthNum = 11 Then
                DataStart = 264
                DataFinish = 287
            End If

        Next MonthNum

        HourYear = 1
        For j = 0 To 11

            If j = 0 Then
                MonthDay = 31
                DataStart = 0
            ElseIf j = 1 Then
                MonthDay = 28
                DataStart = 24
            ElseIf j = 2 Then
                MonthDay = 31
                DataStart = 48
            ElseIf j = 3 Then
                MonthDay = 30
                DataStart = 72
            ElseIf j = 4 Then
                MonthDay = 31
                DataStart = 96
            ElseIf j = 5 Then
                MonthDay = 30
                DataStart = 120
            ElseIf j = 6 Then
                MonthDay = 31
                DataStart = 144
            ElseIf j = 7 Then
                MonthDay = 31
                DataStart = 168
            ElseIf j = 8 Then
                MonthDay = 30
                DataStart = 192
            ElseIf j = 9 Then
                MonthDay = 31
                DataStart = 216
            ElseIf j = 10 Then
                MonthDay = 30
                DataStart = 240
            ElseIf j = 11 Then
                MonthDay = 31
                DataStart = 264
            End If

            For m = 1 To MonthDay
                For i = 0 To 23 'Hour0
                    HourYear = HourYear + 1
                Next i
            Next m

        Next j

        ExportWeatherToTextFile()
        '-*---------------------------------------------------------
        'OPERATING SCHEDULE...................................
        '**---------------------------------------------------------*/
        'Go through each hour of each day of week and add to array variable
        For HourNum = 0 To 24
            ' Cleared for indexes 0 through 24 because the counting loop below only adds to it.
            Variables.WeekHour(HourNum) = 0
        Next HourNum

        'Create Hour Hour X Max of Day
        For DayNum = 0 To 6
            ' WeekHour(h) becomes the number of days, 0 to 7, whose window covers hour h, where
            ' hour h counts when Start/100 < h <= Finish/100. Example: Start 800 and Finish 1700
            ' count hours 9 through 17; a day whose start equals its finish adds nothing.
            For HourNum = 0 To 24
                If Variables.Start(DayNum) = Variables.Finish(DayNum) Then
                    Variables.WeekHour(HourNum) = Variables.WeekHour(HourNum)
                ElseIf (Variables.Start(DayNum) / 100 < HourNum) And (Variables.Finish(DayNum) / 100 >= HourNum) Then
                    Variables.WeekHour(HourNum) = Variables.WeekHour(HourNum) + 1
                End If
            Next HourNum
        Next DayNum

        ' - Daily/Monthly Schedule
        For MonthNum = 0 To 11
            For HourNum = 1 To 24
                Variables.MonthlyHourNum(MonthNum, HourNum) = 0
            Next
        Next

        For MonthNum = 0 To 11

            If MonthNum = 0 Then
                MonthMultC = 31 / 7
            ElseIf MonthNum = 1 Then
                MonthMultC = 28 / 7
            ElseIf MonthNum = 2 Then
                MonthMultC = 31 / 7
            ElseIf MonthNum = 3 Then
                MonthMultC = 30 / 7
            ElseIf MonthNum = 4 Then
                MonthMultC = 31 / 7
            ElseIf MonthNum = 5 Then
                MonthMultC = 30 / 7
            ElseIf MonthNum = 6 Then
                MonthMultC = 31 / 7
            ElseIf MonthNum = 7 Then
                MonthMultC = 31 / 7
            ElseIf MonthNum = 8 Then
                MonthMultC = 30 / 7
            ElseIf MonthNum = 9 Then
                MonthMultC = 31 / 7
            ElseIf MonthNum = 10 Then
                MonthMultC = 30 / 7
            ElseIf MonthNum = 11 Then
                MonthMultC = 31 / 7
            End If

            For HourNum = 1 To 24
                ' Weekly count times the month's hours over the 168 hours of a week, rounded to
                ' two places. Example: an hour occupied on 5 days with MonthHours of 200 gives
                ' 5*200/168 = 5.95.
                Variables.MonthlyHourNum(MonthNum, HourNum) = Math.Round(Variables.WeekHour(HourNum) * (Variables.MonthHours(MonthNum) / 168), 2)
            Next

        Next

        'Go through Annual array to determine if a month's hours are exceeded.
        'Then, assign accordingly to the System_operation_annual variable array
        'Want to gather the annual information with this loop
        'MonthlyHourNum is the Occupied Hours for each hour of the week for each month

        For j = 1 To 8760
            ' Hour flags use indexes 1 through 8760, matching the HourYear counter below.
            Variables.SystemOperationAnnual(j) = 0
        Next j

        'Gather monthly information
        'MonthHours are the actual occupied hours of the month.
        'SystemOperationMonthly is the counter for the amount of occupied hours for each month

        For j = 0 To 11
            Variables.SystemOperationMonthly(j) = 0
        Next j

        HourYear = 1
        For j = 0 To 11

            ' The offsets follow a 365-day year whose January 1 has DayNum 0: each is the previous
            ' offset plus the prior month's length, mod 7, so January's 31 days move February to
            ' 3.
            If j = 0 Then
                MonthDay = 31 'days in a month
                DayMonthStart = 0 'number of days to start after Sunday
            ElseIf j = 1 Then
                MonthDay = 28
                DayMonthStart = 3
            ElseIf j = 2 Then
                MonthDay = 31
                DayMonthStart = 3
            ElseIf j = 3 Then
                MonthDay = 30
                DayMonthStart = 6
            ElseIf j = 4 Then
                MonthDay = 31
                DayMonthStart = 1
            ElseIf j = 5 Then
                MonthDay = 30
                DayMonthStart = 4
            ElseIf j = 6 Then
                MonthDay = 31
                DayMonthStart = 6
            ElseIf j = 7 Then
                MonthDay = 31
                DayMonthStart = 2
            ElseIf j = 8 Then
                MonthDay = 30
                DayMonthStart = 5
            ElseIf j = 9 Then
                MonthDay = 31
                DayMonthStart = 0
            ElseIf j = 10 Then
                MonthDay = 30
                DayMonthStart = 3
            ElseIf j = 11 Then
                MonthDay = 31
                DayMonthStart = 5
            End If

            'restart daily occupied hours per month
            Variables.SystemOperationMonthly(j) = 0

            For m = 1 To MonthDay 'days in month
                ' The branches compute DayNum = (m - 1 + DayMonthStart) mod 7, the index into
                ' Start and Finish. Example: day 10 of a month at offset 3 gives 13, in the second
                ' branch, so DayNum = 10 - 8 + 3 = 5.
                If (m + DayMonthStart <= 7) Then  'SU
                    DayNum = m - 1 + DayMonthStart
                ElseIf (m + DayMonthStart) > 7 And (m + DayMonthStart) <= 14 Then   'M
                    DayNum = m - 8 + DayMonthStart
                ElseIf (m + DayMonthStart) > 14 And (m + DayMonthStart) <= 21 Then  'TU
                    DayNum = m - 15 + DayMonthStart
                ElseIf (m + DayMonthStart) > 21 And (m + DayMonthStart) <= 28 Then  'W
                    DayNum = m - 22 + DayMonthStart
                ElseIf (m + DayMonthStart) > 28 And (m + DayMonthStart) <= 35 Then  'TH
                    DayNum = m - 29 + DayMonthStart
                ElseIf (m + DayMonthStart) > 35 Then  'F
                    DayNum = m - 36 + DayMonthStart
                End If

                For i = 1 To 24

                    'restart daily occupied hours (1 to 24 occupied hours in a day)
                    If (Variables.MonthHours(j) <> 0) And (Variables.Start(DayNum) / 100 < i) And (Variables.Finish(DayNum) / 100 >= i) And (Variables.MonthHours(j) > Variables.SystemOperationMonthly(j)) Then 'remember annual days
                        Variables.SystemOperationAnnual(HourYear) = 1 'turn chiller on or off -- i =1 to 24 occupied hrs
                        Variables.SystemOperationMonthly(j) = Variables.SystemOperationMonthly(j) + 1
                    Else
                        Variables.SystemOperationAnnual(HourYear) = 0
                    End If
                    ' HourYear advances on every hour, on or off, so the 365 days map to flags 1
                    ' through 8760.
                    HourYear = HourYear + 1
                Next i
            Next m

        Next j

        ' Written after the hourly flags and monthly counts above are final.
        ExportSystemOperationToTextFile()

        For MonthNum = 0 To 11
            OldStop = 0
            For HourNum = 1 To 24
                ' Each hour of day adds its rounded monthly count of copies of that hour's DB and
                ' WB to the month's list, at positions OldStop+1 to NewStop. Example: 5.95 rounds
                ' to 6 and fills six slots; a count rounding to 0 adds none. Math.Round rounds
                ' halves to even, so 2.5 gives 2.
                NewStop = CInt(OldStop + Math.Round(Variables.MonthlyHourNum(MonthNum, HourNum), 0))
                For Counter = OldStop + 1 To NewStop
                    Variables.DBOp_Month(MonthNum, Counter) = Variables.DB(MonthNum, HourNum)
                    Variables.WBOp_Month(MonthNum, Counter) = Variables.WB(MonthNum, HourNum)
                Next
                'Carry OldStop on to the next hour of the month
                OldStop = NewStop
            Next
            MonthStop(MonthNum) = NewStop
        Next

        For MonthNum = 0 To 11
            ' Bins 30 through 120 are cleared for each month before counting.
            For BinNum = 30 To 120
                Variables.Monthly_DB(MonthNum, BinNum) = 0
                Variables.Monthly_WB(MonthNum, BinNum) = 0
            Next
            For Counter = 1 To MonthStop(MonthNum)

                ' Binning rule, also used for wet bulb and the annual data: values above -200 and
                ' below 30 go to bin 30, values from 119 up to 200 go to bin 120, and bin b from
                ' 31 to 119 counts values in [b-1, b). Example: 72.4 lands in bin 73; values at or
                ' beyond plus or minus 200 are counted nowhere.
                If (Variables.DBOp_Month(MonthNum, Counter) > -200 And Variables.DBOp_Month(MonthNum, Counter) < 30) Then
                    Variables.Monthly_DB(MonthNum, 30) = Variables.Monthly_DB(MonthNum, 30) + 1
                ElseIf (Variables.DBOp_Month(MonthNum, Counter) >= 119 And Variables.DBOp_Month(MonthNum, Counter) < 200) Then
                    Variables.Monthly_DB(MonthNum, 120) = Variables.Monthly_DB(MonthNum, 120) + 1
                End If

                For BinNum = 31 To 119
                    If (Variables.DBOp_Month(MonthNum, Counter) >= BinNum - 1 And Variables.DBOp_Month(MonthNum, Counter) < BinNum) Then
                        Variables.Monthly_DB(MonthNum, BinNum) = Variables.Monthly_DB(MonthNum, BinNum) + 1
                    End If
                Next

                If (Variables.WBOp_Month(MonthNum, Counter) > -200 And Variables.WBOp_Month(MonthNum, Counter) < 30) Then
                    Variables.Monthly_WB(MonthNum, 30) = Variables.Monthly_WB(MonthNum, 30) + 1
                ElseIf (Variables.WBOp_Month(MonthNum, Counter) >= 119 And Variables.WBOp_Month(MonthNum, Counter) < 200) Then
                    Variables.Monthly_WB(MonthNum, 120) = Variables.Monthly_WB(MonthNum, 120) + 1
                End If

                For BinNum = 31 To 119
                    If (Variables.WBOp_Month(MonthNum, Counter) >= BinNum - 1 And Variables.WBOp_Month(MonthNum, Counter) < BinNum) Then
                        Variables.Monthly_WB(MonthNum, BinNum) = Variables.Monthly_WB(MonthNum, BinNum) + 1
                    End If
                Next

            Next
        Next


        ' OldStop is set once before the month loop, so every month with positive MonthHours
        ' appends to one annual list in month order; other months are skipped.
        OldStop = 0
        For MonthNum = 0 To 11
            If Variables.MonthHours(MonthNum) > 0 Then
                For HourNum = 1 To 24 'hours per day
                    NewStop = CInt(OldStop + Math.Round(Variables.MonthlyHourNum(MonthNum, HourNum), 0))
                    For Counter = OldStop + 1 To NewStop
                        Variables.DBOp(Counter) = Variables.DB(MonthNum, HourNum)
                        Variables.WBOp(Counter) = Variables.WB(MonthNum, HourNum)
                    Next
                    OldStop = NewStop
                Next
            End If
        Next

        ' LastCounter is the length of the annual list and bounds the annual binning.
        Variables.LastCounter = NewStop

        For BinNum = 30 To 120
            Variables.Annual_WB(BinNum) = 0
            Variables.Annual_DB(BinNum) = 0
        Next

        ' Same bins as the monthly tallies, applied to the whole annual list.
        For Counter = 1 To Variables.LastCounter
            If (Variables.DBOp(Counter) > -200 And Variables.DBOp(Counter) < 30) Then
                Variables.Annual_DB(30) = Variables.Annual_DB(30) + 1
            ElseIf (Variables.DBOp(Counter) >= 119 And Variables.DBOp(Counter) < 200) Then
                Variables.Annual_DB(120) = Variables.Annual_DB(120) + 1
            End If

            For BinNum = 31 To 119
                If (Variables.DBOp(Counter) >= BinNum - 1 And Variables.DBOp(Counter) < BinNum) Then
                    Variables.Annual_DB(BinNum) = Variables.Annual_DB(BinNum) + 1
                End If
            Next

            If (Variables.WBOp(Counter) > -200 And Variables.WBOp(Counter) < 30) Then
                Variables.Annual_WB(30) = Variables.Annual_WB(30) + 1
            ElseIf (Variables.WBOp(Counter) >= 119 And Variables.WBOp(Counter) < 200) Then
                Variables.Annual_WB(120) = Variables.Annual_WB(120) + 1
            End If

            For BinNum = 31 To 119
                If (Variables.WBOp(Counter) >= BinNum - 1 And Variables.WBOp(Counter) < BinNum) Then
                    Variables.Annual_WB(BinNum) = Variables.Annual_WB(BinNum) + 1
                End If
            Next
        Next Counter


    End Sub

    ''' <summary>
    ''' Writes a header and then one Hour,Drybulb,WetBulb line per hour 1 through 8760 to
    ''' OUTWEATHERDATA.TXT in the OUTPUTDATA folder under the working directory, replacing any
    ''' existing file. Any exception, including a missing OUTPUTDATA folder, only shows a message
    ''' box, and loading continues.
    ''' </summary>
    Private Sub ExportWeatherToTextFile()

        Dim count As Integer = 1

        Dim Outweatherdatafile As String

        Try
            Outweatherdatafile = "OUTWEATHERDATA" 'Output file name
            Dim path As String = System.IO.Directory.GetCurrentDirectory()

            ' Create a file to write to.
            Using sw As StreamWriter = New StreamWriter(path & "\OUTPUTDATA\" & Outweatherdatafile & ".TXT")
                sw.WriteLine("********** frm_Input *******************************")
                sw.WriteLine("********** fra_Basics ******************************")
                sw.WriteLine("Hour,Drybulb,WetBulb")
                For count = 1 To 8760
                    sw.WriteLine(count & "," & Variables.DryBulbHourly(count) & "," & Variables.WetBulbHourly(count))
                Next count
            End Using

        Catch ex As Exception
            MsgBox("File write error.  Verify that the OUTWEATHERDATA.TXT file is not in use.")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the 8760 hourly on/off flags, then the twelve monthly operating-hour counts numbered
    ''' 1 to 12, to OUTSYSTEMOPERATIONDATA.TXT in the OUTPUTDATA folder; write errors only show a
    ''' message box.
    ''' </summary>
    Private Sub ExportSystemOperationToTextFile()

        Dim count As Integer = 1

        Dim Outsystemoperationdatafile As String

        Try
            Outsystemoperationdatafile = "OUTSYSTEMOPERATIONDATA" 'Output file name
            Dim path As String = System.IO.Directory.GetCurrentDirectory()

            ' Create a file to write to.
            Using sw As StreamWriter = New StreamWriter(path & "\OUTPUTDATA\" & Outsystemoperationdatafile & ".TXT")
                sw.WriteLine("********** frm_Input *******************************")
                sw.WriteLine("********** fra_Basics ******************************")
                sw.WriteLine("Hour,Operation Status")
                For count = 1 To 8760
                    sw.WriteLine(count & "," & Variables.SystemOperationAnnual(count))
                Next count
                sw.WriteLine("********** frm_Input *******************************")
                sw.WriteLine("********** fra_Basics ******************************")
                sw.WriteLine("Month,Hours")
                For count = 0 To 11
                    sw.WriteLine((count + 1) & "," & Variables.SystemOperationMonthly(count))
                Next count
            End Using

        Catch ex As Exception
            MsgBox("File write error.  Verify that the OUTSYSTEMOPERATIONDATA.TXT file is not in use.")
        End Try

    End Sub

    Private Sub LoadWeatherData8760()

        Dim count As Integer
        Dim split() As String

        ' This text is read at once from the file.
        Dim readText() As String = File.ReadAllLines(path & "\WEATHER\" & Variables.ChillerLocation & ".TXT")

        count = 0
        For Each line As String In readText
            count = count + 1
            ' 30 header lines plus 8760 hourly lines; anything after is ignored.
            If count > 8790 Then
                Exit For
            End If

            split = line.Split(vbTab)

            If count > 30 Then
                If Variables.WeatherLoaded = "No" Then
                    ' CSng parses with the current culture's number format, and a line with fewer
                    ' than five fields throws here.
                    Variables.DryBulbHourly(count - 30) = CSng(split(3))
                    Variables.WetBulbHourly(count - 30) = CSng(split(4))
                End If


            End If

        Next

        Variables.WeatherLoaded = "Yes"

    End Sub


End Class
