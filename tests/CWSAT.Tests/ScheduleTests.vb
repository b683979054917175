<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ScheduleTests
    Inherits Screens

    <Test>
    Public Sub OperatingScheduleHandsOnToLoadScheduleThatRefusesSharesNotTotalling100()
        Variables.NC = 1
        Dim OpSchedule = Forms.frm_OpSchedule
        OpSchedule.Show()
        OpSchedule.cmd_Weekly1.PerformClick()
        OpSchedule.cmd_Monthly1.PerformClick()
        Choose(OpSchedule.cbo_Hvac_YN, "No")
        Choose(OpSchedule.cbo_Month_YN, "No")
        OpSchedule.cmd_ScheduleInfo_OK.PerformClick()
        OpSchedule.cmd_LoadSchedule.PerformClick()
        Settle()

        Assert.That(Variables.MonthHours(0), [Is].EqualTo(744))
        Assert.That(Variables.Start(1), [Is].EqualTo(800))
        Dim LoadSchedule = Forms.frm_LoadSchedule
        Assert.That(LoadSchedule.Visible, [Is].True)

        Enter(LoadSchedule.txt_Time_05000, "30")
        LoadSchedule.cmd_Output.PerformClick()
        Settle()
        Assert.That(Messages, Has.Member("Total % Load Should 100%"))
        Assert.That(Forms.frm_Output.Visible, [Is].False)
    End Sub

End Class
