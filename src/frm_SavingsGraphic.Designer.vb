<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SavingsGraphic
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel2 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Me.EnergyGraph = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.CurrentEnergy = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TotalEnergy = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CostTotal = New System.Windows.Forms.TextBox
        Me.CostGraph = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.EnergyGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CostGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EnergyGraph
        '
        ChartArea1.AxisX.CustomLabels.Add(CustomLabel1)
        ChartArea1.Name = "ChartArea1"
        Me.EnergyGraph.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Legend1.Title = "Legend"
        Me.EnergyGraph.Legends.Add(Legend1)
        Me.EnergyGraph.Location = New System.Drawing.Point(5, 12)
        Me.EnergyGraph.Name = "EnergyGraph"
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.Blue
        Series1.IsValueShownAsLabel = True
        Series1.LabelBackColor = System.Drawing.Color.White
        Series1.LabelFormat = "#,##0 kWh"
        Series1.Legend = "Legend1"
        Series1.MarkerColor = System.Drawing.Color.Blue
        Series1.Name = "Chiller"
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.Red
        Series2.IsValueShownAsLabel = True
        Series2.LabelFormat = "#,##0 kWh"
        Series2.Legend = "Legend1"
        Series2.Name = "Pump"
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series3.ChartArea = "ChartArea1"
        Series3.Color = System.Drawing.Color.Lime
        Series3.IsValueShownAsLabel = True
        Series3.LabelFormat = "#,##0 kWh"
        Series3.Legend = "Legend1"
        Series3.Name = "Tower"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Me.EnergyGraph.Series.Add(Series1)
        Me.EnergyGraph.Series.Add(Series2)
        Me.EnergyGraph.Series.Add(Series3)
        Me.EnergyGraph.Size = New System.Drawing.Size(343, 487)
        Me.EnergyGraph.TabIndex = 0
        Me.EnergyGraph.Text = "Energy"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Energy (Equivalent kWh)"
        Title1.Text = "Energy (Equivalent kWh)"
        Me.EnergyGraph.Titles.Add(Title1)
        '
        'CurrentEnergy
        '
        Me.CurrentEnergy.AutoSize = True
        Me.CurrentEnergy.Location = New System.Drawing.Point(6, 16)
        Me.CurrentEnergy.Name = "CurrentEnergy"
        Me.CurrentEnergy.Size = New System.Drawing.Size(102, 13)
        Me.CurrentEnergy.TabIndex = 3
        Me.CurrentEnergy.Text = "Total Energy (kWh):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TotalEnergy)
        Me.GroupBox1.Controls.Add(Me.CurrentEnergy)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 505)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 46)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Energy Totals"
        '
        'TotalEnergy
        '
        Me.TotalEnergy.Location = New System.Drawing.Point(178, 16)
        Me.TotalEnergy.Name = "TotalEnergy"
        Me.TotalEnergy.Size = New System.Drawing.Size(82, 20)
        Me.TotalEnergy.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CostTotal)
        Me.GroupBox2.Location = New System.Drawing.Point(354, 505)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(277, 46)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cost Totals"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Total Cost ($):"
        '
        'CostTotal
        '
        Me.CostTotal.Location = New System.Drawing.Point(178, 16)
        Me.CostTotal.Name = "CostTotal"
        Me.CostTotal.Size = New System.Drawing.Size(82, 20)
        Me.CostTotal.TabIndex = 2
        '
        'CostGraph
        '
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel2)
        ChartArea2.Name = "ChartArea1"
        Me.CostGraph.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Legend2.Title = "Legend"
        Me.CostGraph.Legends.Add(Legend2)
        Me.CostGraph.Location = New System.Drawing.Point(354, 12)
        Me.CostGraph.Name = "CostGraph"
        Series4.ChartArea = "ChartArea1"
        Series4.Color = System.Drawing.Color.Blue
        Series4.IsValueShownAsLabel = True
        Series4.LabelBackColor = System.Drawing.Color.White
        Series4.LabelFormat = "$#,##0"
        Series4.Legend = "Legend1"
        Series4.Name = "Chiller"
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series5.ChartArea = "ChartArea1"
        Series5.Color = System.Drawing.Color.Red
        Series5.IsValueShownAsLabel = True
        Series5.LabelFormat = "$#,##0"
        Series5.Legend = "Legend1"
        Series5.Name = "Pump"
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series6.ChartArea = "ChartArea1"
        Series6.Color = System.Drawing.Color.Lime
        Series6.IsValueShownAsLabel = True
        Series6.LabelFormat = "$#,##0"
        Series6.Legend = "Legend1"
        Series6.Name = "Tower"
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Me.CostGraph.Series.Add(Series4)
        Me.CostGraph.Series.Add(Series5)
        Me.CostGraph.Series.Add(Series6)
        Me.CostGraph.Size = New System.Drawing.Size(343, 487)
        Me.CostGraph.TabIndex = 11
        Me.CostGraph.Text = "Cost ($)"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Cost($)"
        Title2.Text = "Cost ($)"
        Me.CostGraph.Titles.Add(Title2)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(637, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 35)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Return to Output"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frm_SavingsGraphic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 558)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CostGraph)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EnergyGraph)
        Me.MaximizeBox = False
        Me.Name = "frm_SavingsGraphic"
        Me.Text = "Energy and Costs"
        CType(Me.EnergyGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CostGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EnergyGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CurrentEnergy As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CostTotal As System.Windows.Forms.TextBox
    Friend WithEvents CostGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TotalEnergy As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
