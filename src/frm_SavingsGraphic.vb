''' <summary>
''' Shows the energy and electricity cost totals held in shared _Old variables as two charts, one
''' for energy and one for cost. Both load handlers run when the form loads: one fills the total
''' labels and adds a point per series for chiller, pump and tower, and the other styles both
''' charts' axes.
''' </summary>
Public Class frm_SavingsGraphic
    Private Sub frm_SavingsGraphic_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TotalEnergy.Text = Format(CurrentEnergyTotal_Old, "#,##0")
        ' Cost is energy times ElecCost, rounded to whole currency; for example, 12,000 at 0.10
        ' shows $1,200.
        CostTotal.Text = FormatCurrency(CurrentEnergyTotal_Old * ElecCost, 0)
        ' Each component gets its own series at its own X position (1, 2, 3), so the three values
        ' sit side by side.
        EnergyGraph.Series(0).Points.AddXY(1, Format(ChillerEnergyTotal_Old, "#,##0"))
        CostGraph.Series(0).Points.AddXY(1, Math.Round(ChillerEnergyTotal_Old * ElecCost, 0))
        EnergyGraph.Series(1).Points.AddXY(2, Format(PumpEnergyTotal_Old, "#,##0"))
        CostGraph.Series(1).Points.AddXY(2, Math.Round(PumpEnergyTotal_Old * ElecCost, 0))
        EnergyGraph.Series(2).Points.AddXY(3, Format(xTowerEnergyTotal_Old, "#,##0"))
        CostGraph.Series(2).Points.AddXY(3, Math.Round(xTowerEnergyTotal_Old * ElecCost, 0))

    End Sub

    Private Sub StyleCharts(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Turn off the major grid
        EnergyGraph.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        EnergyGraph.ChartAreas(0).AxisY.MajorGrid.Enabled = False
        CostGraph.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        CostGraph.ChartAreas(0).AxisY.MajorGrid.Enabled = False

        'rework the Y scale to remove the decimal
        EnergyGraph.ChartAreas(0).AxisY.LabelStyle.Format = "#,##0"
        CostGraph.ChartAreas(0).AxisY.LabelStyle.Format = "$#,##0"

        'rework the x ticks to eliminate 0.5 increments
        EnergyGraph.ChartAreas(0).AxisX.MajorTickMark.Enabled = False
        CostGraph.ChartAreas(0).AxisX.MajorTickMark.Enabled = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Hiding keeps this form instance, including its chart points, instead of closing it.
        Me.Hide()
    End Sub
End Class
