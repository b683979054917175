''' <summary>
''' Collects a weekly and monthly operating schedule: a start and finish time for each of seven
''' days, an operating-hour total for each of twelve months, then up to three Yes/No questions about
''' the chiller load. Each combo box's SelectedIndexChanged handler checks its choice, copies it
''' into a matching per-day or per-month Single field, and reveals the next control, so the form
''' unfolds one box at a time from cbo_Start0 through cbo_MonthHours11 to fra_ScheduleInfo. The
''' preset buttons only set the boxes' Text; the fields themselves are written solely by those
''' selection handlers. When SavedData_YN is "Yes", Load writes the shared Start, Finish and
''' MonthHours arrays and the three answers back into the boxes. On leaving, the fields are packed
''' into those same arrays before control passes to frm_LoadSchedule or frm_Output.
''' </summary>
Public Class frm_OpSchedule
    Dim DayNum As Integer
    Dim MonthNum As Integer
    ''' <summary>
    ''' Holds the exit prompt's MsgBoxResult as an Integer so it can be compared against vbYes.
    ''' </summary>
    Dim ExitYN As Integer
    Public cbo_Start() As Single
    Public cbo_Finish() As Single
    ''' <summary>
    ''' Per-day start hours as numbers taken from the four-digit box text, e.g. "0800" becomes 800;
    ''' box 1 is Monday per cmd_Weekly2's prompt, and each value stays 0 until its box is selected.
    ''' </summary>
    Dim Start0 As Single
    Dim Start1 As Single
    Dim Start2 As Single
    Dim Start3 As Single
    Dim Start4 As Single
    Dim Start5 As Single
    Dim Start6 As Single
    ''' <summary>
    ''' Per-day finish hours in the same numeric HHMM form; cmd_LoadSchedule and cmd_Output refuse
    ''' to leave while any day's start exceeds its finish.
    ''' </summary>
    Dim Finish0 As Single
    Dim Finish1 As Single
    Dim Finish2 As Single
    Dim Finish3 As Single
    Dim Finish4 As Single
    Dim Finish5 As Single
    Dim Finish6 As Single
    ''' <summary>
    ''' Operating hours chosen for each month box, from 0 up to 24 times that month's day count;
    ''' they are packed into MonthHours in index order when the form is left.
    ''' </summary>
    Dim MonthHours0 As Single
    Dim MonthHours1 As Single
    Dim MonthHours2 As Single
    Dim MonthHours3 As Single
    Dim MonthHours4 As Single
    Dim MonthHours5 As Single
    Dim MonthHours6 As Single
    Dim MonthHours7 As Single
    Dim MonthHours8 As Single
    Dim MonthHours9 As Single
    Dim MonthHours10 As Single
    Dim MonthHours11 As Single

    ''' <summary>
    ''' Standard week preset: boxes 1 to 5 get 0800 to 1700 and boxes 0 and 6 get 0100 to 0100, a
    ''' zero-length span that still passes the finish-not-before-start check because equal times are
    ''' allowed.
    ''' </summary>
    Private Sub cmd_Weekly1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Weekly1.Click
        cbo_Start0.Text = "0100"
        cbo_Finish0.Text = "0100"
        cbo_Start1.Text = "0800"
        cbo_Finish1.Text = "1700"
        cbo_Start2.Text = "0800"
        cbo_Finish2.Text = "1700"
        cbo_Start3.Text = "0800"
        cbo_Finish3.Text = "1700"
        cbo_Start4.Text = "0800"
        cbo_Finish4.Text = "1700"
        cbo_Start5.Text = "0800"
        cbo_Finish5.Text = "1700"
        cbo_Start6.Text = "0100"
        cbo_Finish6.Text = "0100"
    End Sub

    ''' <summary>
    ''' Builds the hour lists for every box, then, when saved data is present, restores the boxes
    ''' and answers from the shared globals so the user can review or continue.
    ''' </summary>
    Private Sub frm_OpSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SavedData_YN = "Yes" Then
            ' Shows the saved file's name in the window title so the user can see which data set
            ' is being edited.
            Me.Text = Me.Text & " : " & SavedDataFileName
        End If


        ' Both template lists run from 0000 to 2400 in one-hour steps, 25 entries; 2400 lets a
        ' finish time mark the very end of the day.
        Dim ComboHours = New ComboBox
        Dim ComboMonthHours As ComboBox
        ComboHours.Items.Clear()
        'Add time intervals to ComboHours List
        ComboHours.Items.Add("0000")
        ComboHours.Items.Add("0100")
        ComboHours.Items.Add("0200")
        ComboHours.Items.Add("0300")
        ComboHours.Items.Add("0400")
        ComboHours.Items.Add("0500")
        ComboHours.Items.Add("0600")
        ComboHours.Items.Add("0700")
        ComboHours.Items.Add("0800")
        ComboHours.Items.Add("0900")
        ComboHours.Items.Add("1000")
        ComboHours.Items.Add("1100")
        ComboHours.Items.Add("1200")
        ComboHours.Items.Add("1300")
        ComboHours.Items.Add("1400")
        ComboHours.Items.Add("1500")
        ComboHours.Items.Add("1600")
        ComboHours.Items.Add("1700")
        ComboHours.Items.Add("1800")
        ComboHours.Items.Add("1900")
        ComboHours.Items.Add("2000")
        ComboHours.Items.Add("2100")
        ComboHours.Items.Add("2200")
        ComboHours.Items.Add("2300")
        ComboHours.Items.Add("2400")
        ComboMonthHours = New ComboBox
        ComboMonthHours.Items.Clear()
        'Add time intervals to MonthComboHours List
        ComboMonthHours.Items.Add("0000")
        ComboMonthHours.Items.Add("0100")
        ComboMonthHours.Items.Add("0200")
        ComboMonthHours.Items.Add("0300")
        ComboMonthHours.Items.Add("0400")
        ComboMonthHours.Items.Add("0500")
        ComboMonthHours.Items.Add("0600")
        ComboMonthHours.Items.Add("0700")
        ComboMonthHours.Items.Add("0800")
        ComboMonthHours.Items.Add("0900")
        ComboMonthHours.Items.Add("1000")
        ComboMonthHours.Items.Add("1100")
        ComboMonthHours.Items.Add("1200")
        ComboMonthHours.Items.Add("1300")
        ComboMonthHours.Items.Add("1400")
        ComboMonthHours.Items.Add("1500")
        ComboMonthHours.Items.Add("1600")
        ComboMonthHours.Items.Add("1700")
        ComboMonthHours.Items.Add("1800")
        ComboMonthHours.Items.Add("1900")
        ComboMonthHours.Items.Add("2000")
        ComboMonthHours.Items.Add("2100")
        ComboMonthHours.Items.Add("2200")
        ComboMonthHours.Items.Add("2300")
        ComboMonthHours.Items.Add("2400")
        ' Clearing before adding keeps each start and finish list at exactly the 25 template
        ' entries.
        cbo_Start0.Items.Clear()
        cbo_Start1.Items.Clear()
        cbo_Start2.Items.Clear()
        cbo_Start3.Items.Clear()
        cbo_Start4.Items.Clear()
        cbo_Start5.Items.Clear()
        cbo_Start6.Items.Clear()
        cbo_Finish0.Items.Clear()
        cbo_Finish1.Items.Clear()
        cbo_Finish2.Items.Clear()
        cbo_Finish3.Items.Clear()
        cbo_Finish4.Items.Clear()
        cbo_Finish5.Items.Clear()
        cbo_Finish6.Items.Clear()
        'Populate ComboBox starting times for each day
        Dim s As String
        ' Start boxes copy ComboHours and finish boxes copy ComboMonthHours; both hold the same
        ' zero-padded four-character strings, which keeps the string comparison in the finish
        ' handlers in step with time order.
        For Each s In ComboHours.Items
            cbo_Start0.Items.Add(s)
            cbo_Start1.Items.Add(s)
            cbo_Start2.Items.Add(s)
            cbo_Start3.Items.Add(s)
            cbo_Start4.Items.Add(s)
            cbo_Start5.Items.Add(s)
            cbo_Start6.Items.Add(s)
        Next
        'Populate ComboBox stopping times for each day
        For Each s In ComboMonthHours.Items
            cbo_Finish0.Items.Add(s)
            cbo_Finish1.Items.Add(s)
            cbo_Finish2.Items.Add(s)
            cbo_Finish3.Items.Add(s)
            cbo_Finish4.Items.Add(s)
            cbo_Finish5.Items.Add(s)
            cbo_Finish6.Items.Add(s)
        Next

        'Cycle Through Day List to populate combobox entries for months
        'Jan, Mar, May, Jul, Aug, Oct, Dec = 31 days = 744 hours
        'Feb = 28 days = 672 hours
        'Apr, Jun, Sep, Nov = 30 days = 720 hours
        'For Days
        Dim DayHours = New ComboBox
        DayHours.Items.Clear()
        'Add options for day hours
        DayHours.Items.Add("0")
        DayHours.Items.Add("24")
        DayHours.Items.Add("48")
        DayHours.Items.Add("72")
        DayHours.Items.Add("96")
        DayHours.Items.Add("120")
        DayHours.Items.Add("144")
        DayHours.Items.Add("168")
        DayHours.Items.Add("192")
        DayHours.Items.Add("216")
        DayHours.Items.Add("240")
        DayHours.Items.Add("264")
        DayHours.Items.Add("288")
        DayHours.Items.Add("312")
        DayHours.Items.Add("336")
        DayHours.Items.Add("360")
        DayHours.Items.Add("384")
        DayHours.Items.Add("408")
        DayHours.Items.Add("432")
        DayHours.Items.Add("456")
        DayHours.Items.Add("480")
        DayHours.Items.Add("504")
        DayHours.Items.Add("528")
        DayHours.Items.Add("552")
        DayHours.Items.Add("576")
        DayHours.Items.Add("600")
        DayHours.Items.Add("624")
        DayHours.Items.Add("648")
        DayHours.Items.Add("672")
        'Populate ComboBox list for months by incrementing day hours by 1 day
        For Each s In DayHours.Items
            cbo_MonthHours0.Items.Add(s)
            cbo_MonthHours1.Items.Add(s)
            cbo_MonthHours2.Items.Add(s)
            cbo_MonthHours3.Items.Add(s)
            cbo_MonthHours4.Items.Add(s)
            cbo_MonthHours5.Items.Add(s)
            cbo_MonthHours6.Items.Add(s)
            cbo_MonthHours7.Items.Add(s)
            cbo_MonthHours8.Items.Add(s)
            cbo_MonthHours9.Items.Add(s)
            cbo_MonthHours10.Items.Add(s)
            cbo_MonthHours11.Items.Add(s)
        Next
        ' Box 1 receives nothing beyond 672, so it tops out at 28 days; 696 (29 days) and 720 (30
        ' days) go to the other eleven boxes.
        cbo_MonthHours0.Items.Add("696")
        cbo_MonthHours2.Items.Add("696")
        cbo_MonthHours3.Items.Add("696")
        cbo_MonthHours4.Items.Add("696")
        cbo_MonthHours5.Items.Add("696")
        cbo_MonthHours6.Items.Add("696")
        cbo_MonthHours7.Items.Add("696")
        cbo_MonthHours8.Items.Add("696")
        cbo_MonthHours9.Items.Add("696")
        cbo_MonthHours10.Items.Add("696")
        cbo_MonthHours11.Items.Add("696")
        cbo_MonthHours0.Items.Add("720")
        cbo_MonthHours2.Items.Add("720")
        cbo_MonthHours3.Items.Add("720")
        cbo_MonthHours4.Items.Add("720")
        cbo_MonthHours5.Items.Add("720")
        cbo_MonthHours6.Items.Add("720")
        cbo_MonthHours7.Items.Add("720")
        cbo_MonthHours8.Items.Add("720")
        cbo_MonthHours9.Items.Add("720")
        cbo_MonthHours10.Items.Add("720")
        cbo_MonthHours11.Items.Add("720")
        ' 744 (31 days) goes only to boxes 0, 2, 4, 6, 7, 9 and 11, so boxes 3, 5, 8 and 10 stop
        ' at 720; this matches the 31-day months listed above when the boxes run January to
        ' December, the same order cmd_Monthly1's values follow.
        cbo_MonthHours0.Items.Add("744")
        cbo_MonthHours2.Items.Add("744")
        cbo_MonthHours4.Items.Add("744")
        cbo_MonthHours6.Items.Add("744")
        cbo_MonthHours7.Items.Add("744")
        cbo_MonthHours9.Items.Add("744")
        cbo_MonthHours11.Items.Add("744")


        If SavedData_YN = "Yes" Then
            'Assuming start is based on 24 hour clock; cast as string
            Dim StartText = {"0000", "0000", "0000", "0000", "0000", "0000", "0000"}
            Dim FinishText = {"0000", "0000", "0000", "0000", "0000", "0000", "0000"}
            ' Formats each saved hour back to four digits so it matches a list entry exactly, e.g.
            ' 800 becomes "0800", 0 becomes "0000" and 2400 stays "2400".
            For DayIndex As Integer = 0 To 6
                StartText(DayIndex) = Start(DayIndex).ToString("0000")
                FinishText(DayIndex) = Finish(DayIndex).ToString("0000")
            Next DayIndex
            ' Boxes are written in day order, the same order in which the visibility cascade
            ' reveals them.
            cbo_Start0.Text = StartText(0)
            cbo_Finish0.Text = FinishText(0)
            cbo_Start1.Text = StartText(1)
            cbo_Finish1.Text = FinishText(1)
            cbo_Start2.Text = StartText(2)
            cbo_Finish2.Text = FinishText(2)
            cbo_Start3.Text = StartText(3)
            cbo_Finish3.Text = FinishText(3)
            cbo_Start4.Text = StartText(4)
            cbo_Finish4.Text = FinishText(4)
            cbo_Start5.Text = StartText(5)
            cbo_Finish5.Text = FinishText(5)
            cbo_Start6.Text = StartText(6)
            cbo_Finish6.Text = FinishText(6)
            ' Month totals go in as the Single values' plain text, e.g. 744 becomes "744", which
            ' matches the month lists' unpadded entries.
            cbo_MonthHours0.Text = MonthHours(0)
            cbo_MonthHours1.Text = MonthHours(1)
            cbo_MonthHours2.Text = MonthHours(2)
            cbo_MonthHours3.Text = MonthHours(3)
            cbo_MonthHours4.Text = MonthHours(4)
            cbo_MonthHours5.Text = MonthHours(5)
            cbo_MonthHours6.Text = MonthHours(6)
            cbo_MonthHours7.Text = MonthHours(7)
            cbo_MonthHours8.Text = MonthHours(8)
            cbo_MonthHours9.Text = MonthHours(9)
            cbo_MonthHours10.Text = MonthHours(10)
            cbo_MonthHours11.Text = MonthHours(11)
            ' A saved "Yes" needs only the first answer, while "No" also restores the two
            ' follow-up answers; either way OK is shown so the user can continue without
            ' reselecting, and any other saved value leaves the questions blank.
            If Hvac_YN = "Yes" Then
                cbo_Hvac_YN.Text = Hvac_YN
                cmd_ScheduleInfo_OK.Visible = True
            ElseIf Hvac_YN = "No" Then
                cbo_Hvac_YN.Text = Hvac_YN
                cbo_Month_YN.Text = Month_YN
                cbo_Chiller_YN.Text = Chiller_YN
                cmd_ScheduleInfo_OK.Visible = True
            End If
        End If

    End Sub

    Private Sub cmd_Weekly2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Weekly2.Click
        ' Both Monday boxes must hold a time so that the copy below never spreads a blank across
        ' the week.
        If cbo_Start1.Text = "" Or cbo_Finish1.Text = "" Then
            MsgBox("Please provide Monday start and finish times.")
        Else
            'Duplicates Monday start and finish times for Tuesday through Friday
            cbo_Start2.Text = cbo_Start1.Text
            cbo_Start3.Text = cbo_Start1.Text
            cbo_Start4.Text = cbo_Start1.Text
            cbo_Start5.Text = cbo_Start1.Text
            cbo_Finish2.Text = cbo_Finish1.Text
            cbo_Finish3.Text = cbo_Finish1.Text
            cbo_Finish4.Text = cbo_Finish1.Text
            cbo_Finish5.Text = cbo_Finish1.Text
        End If
    End Sub


    Private Sub cbo_Start0_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start0.SelectedIndexChanged
        If cbo_Start0.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            ' Implicit conversion turns the text into a Single, e.g. "0800" into 800, which is the
            ' value the numeric start-versus-finish check compares when the form is left.
            Start0 = cbo_Start0.Text
            ' Only a non-empty start reveals that day's finish box; an empty selection shows a
            ' prompt and leaves the stored start unchanged.
            cbo_Finish0.Visible = True
        End If
    End Sub

    Private Sub cbo_Start1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start1.SelectedIndexChanged
        If cbo_Start1.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            ' Same pattern for box 1: store the start, then open its finish box so entry stays one
            ' day at a time.
            Start1 = cbo_Start1.Text
            cbo_Finish1.Visible = True
        End If
    End Sub

    Private Sub cbo_Start2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start2.SelectedIndexChanged
        If cbo_Start2.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            Start2 = cbo_Start2.Text
            cbo_Finish2.Visible = True
        End If
    End Sub

    Private Sub cbo_Start3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start3.SelectedIndexChanged
        If cbo_Start3.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            Start3 = cbo_Start3.Text
            cbo_Finish3.Visible = True
        End If
    End Sub

    Private Sub cbo_Start4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start4.SelectedIndexChanged
        If cbo_Start4.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            Start4 = cbo_Start4.Text
            cbo_Finish4.Visible = True
        End If
    End Sub

    Private Sub cbo_Start5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start5.SelectedIndexChanged
        If cbo_Start5.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            Start5 = cbo_Start5.Text
            cbo_Finish5.Visible = True
        End If
    End Sub

    Private Sub cbo_Start6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Start6.SelectedIndexChanged
        If cbo_Start6.Text = Nothing Then
            MsgBox("Please provide the daily system starting time.")
        Else
            Start6 = cbo_Start6.Text
            cbo_Finish6.Visible = True
        End If
    End Sub

    'Finish time ComboBox
    Private Sub cbo_Finish0_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish0.SelectedIndexChanged
        If cbo_Finish0.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish0.Text < cbo_Start0.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            ' Only a finish that passes both checks is stored, and only then does the cascade
            ' advance to the next day's start box.
            Finish0 = cbo_Finish0.Text
            cbo_Start1.Visible = True
        End If
    End Sub

    Private Sub cbo_Finish1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish1.SelectedIndexChanged
        If cbo_Finish1.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish1.Text < cbo_Start1.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            Finish1 = cbo_Finish1.Text
            cbo_Start2.Visible = True
        End If
    End Sub

    Private Sub cbo_Finish2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish2.SelectedIndexChanged
        If cbo_Finish2.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish2.Text < cbo_Start2.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            Finish2 = cbo_Finish2.Text
            cbo_Start3.Visible = True
        End If
    End Sub

    Private Sub cbo_Finish3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish3.SelectedIndexChanged
        If cbo_Finish3.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish3.Text < cbo_Start3.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            Finish3 = cbo_Finish3.Text
            cbo_Start4.Visible = True
        End If
    End Sub

    Private Sub cbo_Finish4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish4.SelectedIndexChanged
        If cbo_Finish4.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish4.Text < cbo_Start4.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            Finish4 = cbo_Finish4.Text
            cbo_Start5.Visible = True
        End If
    End Sub

    Private Sub cbo_Finish5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish5.SelectedIndexChanged
        If cbo_Finish5.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish5.Text < cbo_Start5.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            Finish5 = cbo_Finish5.Text
            cbo_Start6.Visible = True
        End If
    End Sub

    Private Sub cbo_Finish6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_Finish6.SelectedIndexChanged
        If cbo_Finish6.Text = Nothing Then
            MsgBox("Please provide the daily system stopping time.")
        ElseIf cbo_Finish6.Text < cbo_Start6.Text Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
        Else
            Finish6 = cbo_Finish6.Text
            ' Finishing the last day opens the monthly section together with its fill-every-month
            ' button.
            fra_Monthly_Schedule.Visible = True
            cmd_Monthly1.Visible = True
        End If
    End Sub

    ' Finish Weekly Schedule

    'Monthly Operating Schedule Changes 
    Private Sub cbo_MonthHours0_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours0.SelectedIndexChanged
        ' Month handlers chain the same way as the days: each stores its total and reveals the
        ' next month box.
        If cbo_MonthHours0.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            ' Implicit conversion turns text such as "744" into the Single field.
            MonthHours0 = cbo_MonthHours0.Text
            cbo_MonthHours1.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours1.SelectedIndexChanged
        If cbo_MonthHours1.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours1 = cbo_MonthHours1.Text
            cbo_MonthHours2.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours2.SelectedIndexChanged
        If cbo_MonthHours2.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours2 = cbo_MonthHours2.Text
            cbo_MonthHours3.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours3.SelectedIndexChanged
        If cbo_MonthHours3.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours3 = cbo_MonthHours3.Text
            cbo_MonthHours4.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours4.SelectedIndexChanged
        If cbo_MonthHours4.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours4 = cbo_MonthHours4.Text
            cbo_MonthHours5.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours5.SelectedIndexChanged
        If cbo_MonthHours5.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours5 = cbo_MonthHours5.Text
            cbo_MonthHours6.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours6.SelectedIndexChanged
        If cbo_MonthHours6.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours6 = cbo_MonthHours6.Text
            cbo_MonthHours7.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours7.SelectedIndexChanged
        If cbo_MonthHours7.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours7 = cbo_MonthHours7.Text
            cbo_MonthHours8.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours8.SelectedIndexChanged
        If cbo_MonthHours8.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours8 = cbo_MonthHours8.Text
            cbo_MonthHours9.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours9.SelectedIndexChanged
        If cbo_MonthHours9.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours9 = cbo_MonthHours9.Text
            cbo_MonthHours10.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours10.SelectedIndexChanged
        If cbo_MonthHours10.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours10 = cbo_MonthHours10.Text
            cbo_MonthHours11.Visible = True
        End If
    End Sub

    Private Sub cbo_MonthHours11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_MonthHours11.SelectedIndexChanged
        If cbo_MonthHours11.Text = Nothing Then
            MsgBox("Please provide the monthly system operating hours.")
        Else
            MonthHours11 = cbo_MonthHours11.Text
            ' The last month reveals the frame holding the three questions.
            fra_ScheduleInfo.Visible = True
        End If
    End Sub

    Private Sub cbo_Hvac_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Hvac_YN.SelectedIndexChanged
        If SavedData_YN = "Yes" Then
            ' Restoring the saved Month_YN into its box first means the visibility rules below
            ' already see a saved follow-up answer.
            cbo_Month_YN.Text = Month_YN
        End If
        ' An empty box leaves Hvac_YN holding the previous answer, so the branch below still acts
        ' on the last real choice.
        If cbo_Hvac_YN.Text = Nothing Then
            MsgBox("Is the chiller load a function of outdoor conditions only?")
        Else
            Hvac_YN = cbo_Hvac_YN.Text
        End If
        ' For "No" the follow-up questions unfold, and the exit buttons are hidden so OK must be
        ' pressed again after any change.
        If Hvac_YN = "No" Then
            lbl_Month_YN.Visible = True
            cbo_Month_YN.Visible = True
            cmd_LoadSchedule.Visible = False
            cmd_Output.Visible = False
            ' The chiller question appears only once the month question is answered and NC exceeds
            ' 1; OK appears once every question that applies has an answer, e.g. with the month
            ' answered, NC = 2 and the chiller box blank, the chiller question shows and OK stays
            ' hidden, while with NC = 1 OK shows at once.
            lbl_Chiller_YN.Visible = cbo_Month_YN.Text <> "" And NC > 1
            cbo_Chiller_YN.Visible = lbl_Chiller_YN.Visible
            cmd_ScheduleInfo_OK.Visible = cbo_Month_YN.Text <> "" And (NC <= 1 Or cbo_Chiller_YN.Text <> "")
        ElseIf Hvac_YN = "Yes" Then
            lbl_Month_YN.Visible = False
            cbo_Month_YN.Visible = False
            lbl_Chiller_YN.Visible = False
            cbo_Chiller_YN.Visible = False
            cmd_ScheduleInfo_OK.Visible = True
            cmd_LoadSchedule.Visible = False
            cmd_Output.Visible = False
        End If
    End Sub

    Private Sub cbo_Month_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Month_YN.SelectedIndexChanged
        If SavedData_YN = "Yes" Then
            ' Restores the saved chiller answer before this handler can reveal the chiller
            ' question, so the box already holds it when it appears.
            cbo_Chiller_YN.Text = Chiller_YN
        End If
        ' Any change to this answer invalidates an earlier OK, so both exit buttons are hidden
        ' until OK is pressed again.
        cmd_LoadSchedule.Visible = False
        cmd_Output.Visible = False
        If cbo_Month_YN.Text = Nothing Then
            MsgBox("Does the chiller load vary from month to month?")
        Else
            Month_YN = cbo_Month_YN.Text
            ' The per-chiller question applies only when NC exceeds 1; otherwise this answer
            ' completes the set and OK is offered.
            If NC > 1 Then
                lbl_Chiller_YN.Visible = True
                cbo_Chiller_YN.Visible = True
            Else
                cmd_ScheduleInfo_OK.Visible = True
            End If
        End If
    End Sub

    Private Sub cbo_Chiller_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Chiller_YN.SelectedIndexChanged
        ' As with the other questions, a changed answer hides both exit buttons until OK is
        ' pressed again.
        cmd_LoadSchedule.Visible = False
        cmd_Output.Visible = False
        If cbo_Chiller_YN.Text = Nothing Then
            MsgBox("Does the chiller load vary from chiller to chiller?")
        Else
            Chiller_YN = cbo_Chiller_YN.Text
            cmd_ScheduleInfo_OK.Visible = True
        End If
    End Sub

    Private Sub cmd_ScheduleInfo_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ScheduleInfo_OK.Click
        ' Re-reads all three boxes into the globals rather than relying on what the handlers last
        ' stored, then picks the next step from them.
        Hvac_YN = cbo_Hvac_YN.Text
        Month_YN = cbo_Month_YN.Text
        Chiller_YN = cbo_Chiller_YN.Text
        ' A "Yes" leads straight to the output screen; the load schedule step is skipped.
        If Hvac_YN = "Yes" Then
            cmd_Output.Visible = True
            cmd_LoadSchedule.Visible = False
        ElseIf Hvac_YN = "" Or (Hvac_YN = "No" And Month_YN = "" Or NC > 1 And Chiller_YN = "") Then
            MsgBox("Please select an answer for each box")
        Else
            cmd_Output.Visible = False
            cmd_LoadSchedule.Visible = True
        End If
    End Sub

    Private Sub cmd_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Test.Click
        ' Test fill: every day gets the full 0000 to 2400 span and every month its maximum hours.
        cbo_Start0.Text = "0000"
        cbo_Start1.Text = "0000"
        cbo_Start2.Text = "0000"
        cbo_Start3.Text = "0000"
        cbo_Start4.Text = "0000"
        cbo_Start5.Text = "0000"
        cbo_Start6.Text = "0000"
        cbo_Finish0.Text = "2400"
        cbo_Finish1.Text = "2400"
        cbo_Finish2.Text = "2400"
        cbo_Finish3.Text = "2400"
        cbo_Finish4.Text = "2400"
        cbo_Finish5.Text = "2400"
        cbo_Finish6.Text = "2400"
        ' Integers are converted to text such as "744", matching the month lists' entries.
        cbo_MonthHours0.Text = 744
        cbo_MonthHours1.Text = 672
        cbo_MonthHours2.Text = 744
        cbo_MonthHours3.Text = 720
        cbo_MonthHours4.Text = 744
        cbo_MonthHours5.Text = 720
        cbo_MonthHours6.Text = 744
        cbo_MonthHours7.Text = 744
        cbo_MonthHours8.Text = 720
        cbo_MonthHours9.Text = 744
        cbo_MonthHours10.Text = 720
        cbo_MonthHours11.Text = 744
        ' Both schedule frames are locked against edits and the questions are opened directly,
        ' skipping the step-by-step cascade.
        fra_Weekly_Schedule.Enabled = False
        fra_Monthly_Schedule.Enabled = False
        fra_ScheduleInfo.Visible = True
    End Sub

    'Option for automatically loading monthly maxes in monthly operating schedule
    Private Sub cmd_Monthly1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Monthly1.Click
        ' Makes sure the section is visible, then sets each month box to its whole-month maximum
        ' of 24 times the day count: 744 for 31 days, 720 for 30 and 672 for box 1.
        fra_Monthly_Schedule.Visible = True
        cbo_MonthHours0.Text = 744
        cbo_MonthHours1.Text = 672
        cbo_MonthHours2.Text = 744
        cbo_MonthHours3.Text = 720
        cbo_MonthHours4.Text = 744
        cbo_MonthHours5.Text = 720
        cbo_MonthHours6.Text = 744
        cbo_MonthHours7.Text = 744
        cbo_MonthHours8.Text = 720
        cbo_MonthHours9.Text = 744
        cbo_MonthHours10.Text = 720
        cbo_MonthHours11.Text = 744
    End Sub

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        ' Nothing is saved here; the prompt only reminds the user that saving happens on the
        ' output screen.
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)", MsgBoxStyle.YesNo)
        ' End stops the whole application at once, without the normal closing of open forms.
        If ExitYN = vbYes Then
            End
        End If
    End Sub

    'OperatingSchedule fills the global variables
    Private Sub cmd_LoadSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LoadSchedule.Click
        ' Numeric check across every day's fields; a day never selected holds 0 for both values
        ' and passes.
        If Start0 > Finish0 Or Start1 > Finish1 Or Start2 > Finish2 Or Start3 > Finish3 Or Start4 > Finish4 Or Start5 > Finish5 Or Start6 > Finish6 Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
            Exit Sub
        End If
        ' The visited flag is set only after the check passes.
        OpScheduleVisited_YN = "YES"
        ' New arrays replace the shared ones in index order, so later screens read day i from
        ' Start(i) and Finish(i) and month m from MonthHours(m), the same layout Load reads back.
        Start = {Start0, Start1, Start2, Start3, Start4, Start5, Start6}
        Finish = {Finish0, Finish1, Finish2, Finish3, Finish4, Finish5, Finish6}
        MonthHours = {MonthHours0, MonthHours1, MonthHours2, MonthHours3, MonthHours4, MonthHours5, MonthHours6, MonthHours7, MonthHours8, MonthHours9, MonthHours10, MonthHours11}
        ' The next form is shown before this one is hidden and closed, so a form stays on screen
        ' throughout the handoff.
        frm_LoadSchedule.Show()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub cmd_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Output.Click
        ' Same check and packing as cmd_LoadSchedule; only the next form differs, and this button
        ' is offered only when the first answer is "Yes".
        If Start0 > Finish0 Or Start1 > Finish1 Or Start2 > Finish2 Or Start3 > Finish3 Or Start4 > Finish4 Or Start5 > Finish5 Or Start6 > Finish6 Then
            MsgBox("Please provide a stopping time equal to or after the starting time.")
            Exit Sub
        End If
        OpScheduleVisited_YN = "YES"
        Start = {Start0, Start1, Start2, Start3, Start4, Start5, Start6}
        Finish = {Finish0, Finish1, Finish2, Finish3, Finish4, Finish5, Finish6}
        MonthHours = {MonthHours0, MonthHours1, MonthHours2, MonthHours3, MonthHours4, MonthHours5, MonthHours6, MonthHours7, MonthHours8, MonthHours9, MonthHours10, MonthHours11}
        frm_Output.Show()
        Me.Hide()
        Me.Close()
    End Sub
    Private Sub cmd_Restart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Restart.Click
        ' Passes this form's Name to Restartscreen.
        Restartscreen(Me.Name)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs the test fill, answers "Yes" to the first question and presses OK, which reveals
        ' cmd_Output.
        cmd_Test_Click(cmd_Test, e)
        cbo_Hvac_YN.Items.Add("Yes")
        cbo_Hvac_YN.Text = "Yes"
        cmd_ScheduleInfo_OK_Click(cmd_ScheduleInfo_OK, e)
        ' Hiding the button means the extra "Yes" list item is added only once per form instance.
        Button1.Visible = False
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Shows the help form alongside this one without hiding the schedule.
        frm_HelpOpSchedule.Visible = True
    End Sub
End Class
