''' <summary>
''' Opens the energy cost graphic after a one-chiller water-cooled system and its schedules are
''' entered, and checks its shown total against CurrentEnergyTotal_Old, equal series counts in both
''' charts and three plotted points overall.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ChartTests
    Inherits Screens

    <Test>
    Public Sub EnergyCostGraphicShowsTheCurrentSystem()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Forms.frm_Output.cmd_ShowEnergyCostGraphic.PerformClick()
        Settle()
        Dim Graphic = Forms.frm_SavingsGraphic
        Assert.That(Graphic.Visible, [Is].True)
        Assert.That(Graphic.TotalEnergy.Text, [Is].EqualTo(Format(CurrentEnergyTotal_Old, "#,##0")))
        Assert.That(Graphic.EnergyGraph.Series.Count, [Is].EqualTo(Graphic.CostGraph.Series.Count))
        Assert.That(Graphic.EnergyGraph.Series.Sum(Function(Bars) Bars.Points.Count), [Is].EqualTo(3))
    End Sub

End Class
