''' <summary>
''' Shows old and new cooling-plant energy and cost totals, with the savings between them, using
''' totals and unit prices held outside this class. On load, one handler fills the labels and adds
''' one bar point each for chiller, pump and tower. Old values go at X 1, 3 and 5 and new values at
''' 2, 4 and 6, each pair in series 0 to 5. A second load handler styles both charts. The button
''' hides the form rather than closing it.
''' </summary>
Public Class frm_SavingsGraphicNew
    Private Sub frm_SavingsGraphicNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Update()
        Me.Refresh()

        TotalCurrentEnergy.Text = Format(CurrentEnergyTotal_Old, "#,##0")
        TotalCurrentCost.Text = FormatCurrency(CurrentEnergyTotal_Old * ElecCost, 0)
        TotalProposedEnergy.Text = Format(CurrentkWhTotal, "#,##0")
        TotalProposedCost.Text = FormatCurrency(CurrentkWhTotal * ElecCost, 0)
        ' Energy savings add only the electric differences; chiller gas use is left out here.
        TotalEnergySavings.Text = Format(ChillerEnergyTotal_Old - ChillerkWhTotal + (xTowerEnergyTotal_Old - xTowerEnergyTotal) + (PumpEnergyTotal_Old - PumpEnergyTotal), "#,##0")
        ' Chiller gas is priced at NGCost and subtracted. For example, chiller 1000 to 800 kWh at
        ' 0.1 with 10 MMBtu at 5 gives 20 - 50 = -30 before the tower and pump terms.
        TotalCostSavings.Text = FormatCurrency((ChillerEnergyTotal_Old - ChillerkWhTotal) * ElecCost + (-1 * ChillerMMBtuTotal * NGCost) + ((xTowerEnergyTotal_Old - xTowerEnergyTotal) * ElecCost) + ((PumpEnergyTotal_Old - PumpEnergyTotal) * ElecCost), 0)

        'Chiller points
        EnergyGraph.Series(0).Points.AddXY(1, Format(ChillerEnergyTotal_Old, "#,##0"))
        EnergyGraph.Series(1).Points.AddXY(2, Format(ChillerkWhTotal, "#,##0"))
        ' Cost points are rounded to whole currency units so bars match the label format.
        CostGraph.Series(0).Points.AddXY(1, Math.Round(ChillerEnergyTotal_Old * ElecCost, 0))
        CostGraph.Series(1).Points.AddXY(2, Math.Round(ChillerkWhTotal * ElecCost, 0))

        'Pump points
        EnergyGraph.Series(2).Points.AddXY(3, Format(PumpEnergyTotal_Old, "#,##0"))
        EnergyGraph.Series(3).Points.AddXY(4, Format(PumpEnergyTotal, "#,##0"))
        CostGraph.Series(2).Points.AddXY(3, Math.Round(PumpEnergyTotal_Old * ElecCost, 0))
        CostGraph.Series(3).Points.AddXY(4, Math.Round(PumpEnergyTotal * ElecCost, 0))

        'Tower points
        EnergyGraph.Series(4).Points.AddXY(5, Format(xTowerEnergyTotal_Old, "#,##0"))
        EnergyGraph.Series(5).Points.AddXY(6, Format(xTowerEnergyTotal, "#,##0"))
        CostGraph.Series(4).Points.AddXY(5, Math.Round(xTowerEnergyTotal_Old * ElecCost, 0))
        CostGraph.Series(5).Points.AddXY(6, Math.Round(xTowerEnergyTotal * ElecCost, 0))

    End Sub

    ''' <summary>
    ''' Styles both charts when the form loads.
    ''' </summary>
    Private Sub StyleCharts(sender As Object, e As EventArgs) Handles MyBase.Load
        'Hide X and Y Gridlines
        EnergyGraph.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        EnergyGraph.ChartAreas(0).AxisY.MajorGrid.Enabled = False
        CostGraph.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        CostGraph.ChartAreas(0).AxisY.MajorGrid.Enabled = False

        'Y Axis Labels
        EnergyGraph.ChartAreas(0).AxisY.LabelStyle.Format = "#,##0"
        CostGraph.ChartAreas(0).AxisY.LabelStyle.Format = "$#,##0"

        'X-axis tick marks
        EnergyGraph.ChartAreas(0).AxisX.MajorTickMark.Enabled = False
        CostGraph.ChartAreas(0).AxisX.MajorTickMark.Enabled = False

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hiding keeps this instance, so its Load handlers do not run again and no points are
        ' added twice.
        Me.Hide()
    End Sub
End Class
