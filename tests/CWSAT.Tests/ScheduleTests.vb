''' <summary>
''' Exercises the Operating Schedule and Load Schedule screens, mostly opened directly with NC set
''' by hand instead of through the Input Screen. The tests check which answers let the screens move
''' on and which buttons appear as the Yes/No answers change. They also check that bad entries raise
''' the expected messages, which the Screens base answers and records in Messages. The last test
''' reruns a full system to see that the Load Schedule keeps the shares entered earlier.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ScheduleTests
    Inherits Screens

    <Test>
    Public Sub OperatingScheduleHandsOnToLoadScheduleThatRefusesSharesNotTotalling100()
        ' NC is set directly because no Input Screen run sets it here, and EnterOperatingSchedule
        ' asks the per-chiller question only when NC is above 1.
        Variables.NC = 1
        Dim OpSchedule = Forms.frm_OpSchedule
        OpSchedule.Show()
        EnterOperatingSchedule()

        ' The schedule must reach the globals; the 0800 start is stored as 800.
        Assert.That(Variables.MonthHours(0), [Is].EqualTo(744))
        Assert.That(Variables.Start(1), [Is].EqualTo(800))
        Dim LoadSchedule = Forms.frm_LoadSchedule
        Assert.That(LoadSchedule.Visible, [Is].True)

        ' Only the 50 % share is set, to 30, so the test expects the screen to refuse the shares
        ' with a message and keep the Output Screen hidden.
        Enter(LoadSchedule.txt_Time_05000, "30")
        LoadSchedule.cmd_Output.PerformClick()
        Settle()
        Assert.That(Messages, Has.Member("Total % Load Should 100%"))
        Assert.That(Forms.frm_Output.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub AStartMovedPastItsFinishIsNotHandedOn()
        Variables.NC = 1
        Dim OpSchedule = Forms.frm_OpSchedule
        OpSchedule.Show()
        OpSchedule.cmd_Weekly1.PerformClick()
        ' 1800 lies after the 1700 finish that the weekly choice gives, so the start passes its
        ' finish.
        Choose(OpSchedule.cbo_Start1, "1800")
        OpSchedule.cmd_Monthly1.PerformClick()
        Choose(OpSchedule.cbo_Hvac_YN, "No")
        Choose(OpSchedule.cbo_Month_YN, "No")
        OpSchedule.cmd_ScheduleInfo_OK.PerformClick()
        OpSchedule.cmd_LoadSchedule.PerformClick()
        Settle()
        Assert.That(Messages, Has.Member("Please provide a stopping time equal to or after the starting time."))
        Assert.That(Forms.frm_LoadSchedule.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub AnsweringNoAgainKeepsTheOtherAnswersAndOffersOk()
        Variables.NC = 2
        Dim OpSchedule = Forms.frm_OpSchedule
        OpSchedule.Show()
        OpSchedule.cmd_Weekly1.PerformClick()
        OpSchedule.cmd_Monthly1.PerformClick()
        Choose(OpSchedule.cbo_Hvac_YN, "No")
        Choose(OpSchedule.cbo_Month_YN, "No")
        Choose(OpSchedule.cbo_Chiller_YN, "Yes")
        ' Switching the HVAC answer to Yes and back to No must keep the chiller question visible
        ' with its answer.
        Choose(OpSchedule.cbo_Hvac_YN, "Yes")
        Choose(OpSchedule.cbo_Hvac_YN, "No")
        Assert.That(OpSchedule.cbo_Chiller_YN.Visible, [Is].True)
        OpSchedule.cmd_ScheduleInfo_OK.PerformClick()
        Assert.That(OpSchedule.cmd_LoadSchedule.Visible, [Is].True)

        ' The New Operating Schedule is checked the same way, with one chiller.
        Variables.NC = 1
        Dim OpScheduleNew = Forms.frm_OpScheduleNew
        OpScheduleNew.Show()
        Choose(OpScheduleNew.cbo_Hvac_YN, "No")
        Choose(OpScheduleNew.cbo_Month_YN, "No")
        Choose(OpScheduleNew.cbo_Hvac_YN, "Yes")
        OpScheduleNew.cmd_ScheduleInfo_OK.PerformClick()
        Assert.That(OpScheduleNew.cmd_Output.Visible, [Is].True)
        Choose(OpScheduleNew.cbo_Hvac_YN, "No")
        ' Changing the answer hides the forward button until OK is pressed again; Yes leads to
        ' Output, No to the Load Schedule.
        Assert.That(OpScheduleNew.cmd_Output.Visible, [Is].False)
        OpScheduleNew.cmd_ScheduleInfo_OK.PerformClick()
        Assert.That(OpScheduleNew.cmd_LoadSchedule.Visible, [Is].True)
        Choose(OpScheduleNew.cbo_Hvac_YN, "Yes")
        Assert.That(OpScheduleNew.cmd_LoadSchedule.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub RerunFromTheOutputScreenShowsTheLoadsEntered()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Forms.frm_Output.Cmd_ToInputScreen.PerformClick()
        Settle()
        ' The second pass reuses the Input Screen and stops at the Load Schedule, whose boxes must
        ' still show the 50 and 0 entered in the first run.
        EnterSystem("Water-Cooled", 1)
        EnterOperatingSchedule()
        Dim LoadSchedule = Forms.frm_LoadSchedule
        Assert.That(LoadSchedule.txt_Time_05000.Text, [Is].EqualTo("50"))
        Assert.That(LoadSchedule.txt_Time_10000.Text, [Is].EqualTo("0"))
    End Sub

End Class
