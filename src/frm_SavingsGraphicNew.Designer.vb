<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SavingsGraphicNew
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel3 As System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        ChartArea2 = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        CustomLabel3 = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Legend2 = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Legend4 = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Series11 = New System.Windows.Forms.DataVisualization.Charting.Series()
        Series12 = New System.Windows.Forms.DataVisualization.Charting.Series()
        Series13 = New System.Windows.Forms.DataVisualization.Charting.Series()
        Series3 = New System.Windows.Forms.DataVisualization.Charting.Series()
        Series4 = New System.Windows.Forms.DataVisualization.Charting.Series()
        Series5 = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TotalCostSavings = New System.Windows.Forms.TextBox()
        Me.TotalProposedCost = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TotalCurrentCost = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TotalEnergySavings = New System.Windows.Forms.TextBox()
        Me.TotalProposedEnergy = New System.Windows.Forms.TextBox()
        Me.CurrentEnergy = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TotalCurrentEnergy = New System.Windows.Forms.TextBox()
        Me.EnergyGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CostGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.EnergyGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TotalCostSavings)
        Me.GroupBox2.Controls.Add(Me.TotalProposedCost)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TotalCurrentCost)
        Me.GroupBox2.Location = New System.Drawing.Point(404, 548)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(277, 86)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cost Totals"
        '
        'TotalCostSavings
        '
        Me.TotalCostSavings.Location = New System.Drawing.Point(178, 60)
        Me.TotalCostSavings.Name = "TotalCostSavings"
        Me.TotalCostSavings.Size = New System.Drawing.Size(82, 20)
        Me.TotalCostSavings.TabIndex = 7
        '
        'TotalProposedCost
        '
        Me.TotalProposedCost.Location = New System.Drawing.Point(178, 38)
        Me.TotalProposedCost.Name = "TotalProposedCost"
        Me.TotalProposedCost.Size = New System.Drawing.Size(82, 20)
        Me.TotalProposedCost.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Current Cost ($):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Proposed Cost ($):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Savings ($):"
        '
        'TotalCurrentCost
        '
        Me.TotalCurrentCost.Location = New System.Drawing.Point(178, 16)
        Me.TotalCurrentCost.Name = "TotalCurrentCost"
        Me.TotalCurrentCost.Size = New System.Drawing.Size(82, 20)
        Me.TotalCurrentCost.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TotalEnergySavings)
        Me.GroupBox1.Controls.Add(Me.TotalProposedEnergy)
        Me.GroupBox1.Controls.Add(Me.CurrentEnergy)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TotalCurrentEnergy)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 548)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 86)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Energy Totals"
        '
        'TotalEnergySavings
        '
        Me.TotalEnergySavings.Location = New System.Drawing.Point(178, 60)
        Me.TotalEnergySavings.Name = "TotalEnergySavings"
        Me.TotalEnergySavings.Size = New System.Drawing.Size(82, 20)
        Me.TotalEnergySavings.TabIndex = 7
        '
        'TotalProposedEnergy
        '
        Me.TotalProposedEnergy.Location = New System.Drawing.Point(178, 38)
        Me.TotalProposedEnergy.Name = "TotalProposedEnergy"
        Me.TotalProposedEnergy.Size = New System.Drawing.Size(82, 20)
        Me.TotalProposedEnergy.TabIndex = 6
        '
        'CurrentEnergy
        '
        Me.CurrentEnergy.AutoSize = True
        Me.CurrentEnergy.Location = New System.Drawing.Point(6, 16)
        Me.CurrentEnergy.Name = "CurrentEnergy"
        Me.CurrentEnergy.Size = New System.Drawing.Size(112, 13)
        Me.CurrentEnergy.TabIndex = 3
        Me.CurrentEnergy.Text = "Current Energy (kWh):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Proposed Energy (kWh):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Savings (kWh):"
        '
        'TotalCurrentEnergy
        '
        Me.TotalCurrentEnergy.Location = New System.Drawing.Point(178, 16)
        Me.TotalCurrentEnergy.Name = "TotalCurrentEnergy"
        Me.TotalCurrentEnergy.Size = New System.Drawing.Size(82, 20)
        Me.TotalCurrentEnergy.TabIndex = 2
        '
        'EnergyGraph
        '
        ChartArea1.AxisX.CustomLabels.Add(CustomLabel1)
        ChartArea1.Name = "ChartArea1"
        Me.EnergyGraph.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend2"
        Legend1.Title = "Proposed"
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend3.Name = "Legend1"
        Legend3.Title = "Current"
        Me.EnergyGraph.Legends.Add(Legend1)
        Me.EnergyGraph.Legends.Add(Legend3)
        Me.EnergyGraph.Location = New System.Drawing.Point(3, 3)
        Me.EnergyGraph.Name = "EnergyGraph"
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.Blue
        Series1.IsValueShownAsLabel = True
        Series1.LabelBackColor = System.Drawing.Color.White
        Series1.LabelFormat = "#,##0"
        Series1.Legend = "Legend1"
        Series1.Name = "Current Chiller"
        Series1.SmartLabelStyle.CalloutLineAnchorCapStyle = System.Windows.Forms.DataVisualization.Charting.LineAnchorCapStyle.None
        Series1.SmartLabelStyle.MovingDirection = CType((System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Right Or System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Left), System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles)
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series2.ChartArea = "ChartArea1"
        Series2.IsValueShownAsLabel = True
        Series2.LabelFormat = "#,##0"
        Series2.Legend = "Legend2"
        Series2.Name = "Proposed Chiller"
        Series7.ChartArea = "ChartArea1"
        Series7.Color = System.Drawing.Color.Red
        Series7.IsValueShownAsLabel = True
        Series7.LabelFormat = "#,##0"
        Series7.Legend = "Legend1"
        Series7.Name = "Current Pump"
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series8.ChartArea = "ChartArea1"
        Series8.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series8.IsValueShownAsLabel = True
        Series8.LabelFormat = "#,##0"
        Series8.Legend = "Legend2"
        Series8.Name = "Proposed Pump"
        Series9.ChartArea = "ChartArea1"
        Series9.Color = System.Drawing.Color.Lime
        Series9.IsValueShownAsLabel = True
        Series9.LabelFormat = "#,##0"
        Series9.Legend = "Legend1"
        Series9.Name = "Current Tower"
        Series9.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Series10.ChartArea = "ChartArea1"
        Series10.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Series10.IsValueShownAsLabel = True
        Series10.LabelFormat = "#,##0"
        Series10.Legend = "Legend2"
        Series10.Name = "Proposed Tower"
        Me.EnergyGraph.Series.Add(Series1)
        Me.EnergyGraph.Series.Add(Series2)
        Me.EnergyGraph.Series.Add(Series7)
        Me.EnergyGraph.Series.Add(Series8)
        Me.EnergyGraph.Series.Add(Series9)
        Me.EnergyGraph.Series.Add(Series10)
        Me.EnergyGraph.Size = New System.Drawing.Size(395, 537)
        Me.EnergyGraph.TabIndex = 11
        Me.EnergyGraph.Text = "Energy"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Energy (Equivalent kWh)"
        Title1.Text = "Energy (Equivalent kWh)"
        Me.EnergyGraph.Titles.Add(Title1)
        '
        'CostGraph
        '
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel3)
        ChartArea2.Name = "ChartArea1"
        Me.CostGraph.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend2"
        Legend2.Title = "Proposed"
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend4.Name = "Legend1"
        Legend4.Title = "Current"
        Me.CostGraph.Legends.Add(Legend2)
        Me.CostGraph.Legends.Add(Legend4)
        Me.CostGraph.Location = New System.Drawing.Point(404, 3)
        Me.CostGraph.Name = "CostGraph"
        Series11.ChartArea = "ChartArea1"
        Series11.Color = System.Drawing.Color.Blue
        Series11.IsValueShownAsLabel = True
        Series11.LabelBackColor = System.Drawing.Color.White
        Series11.LabelFormat = "$#,##0"
        Series11.Legend = "Legend1"
        Series11.Name = "Current Chiller"
        Series11.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series12.ChartArea = "ChartArea1"
        Series12.IsValueShownAsLabel = True
        Series12.LabelFormat = "$#,##0"
        Series12.Legend = "Legend2"
        Series12.Name = "Proposed Chiller"
        Series13.ChartArea = "ChartArea1"
        Series13.Color = System.Drawing.Color.Red
        Series13.IsValueShownAsLabel = True
        Series13.LabelFormat = "$#,##0"
        Series13.Legend = "Legend1"
        Series13.Name = "Current Pump"
        Series13.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series3.ChartArea = "ChartArea1"
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series3.IsValueShownAsLabel = True
        Series3.LabelFormat = "$#,##0"
        Series3.Legend = "Legend2"
        Series3.Name = "Proposed Pump"
        Series4.ChartArea = "ChartArea1"
        Series4.Color = System.Drawing.Color.Lime
        Series4.IsValueShownAsLabel = True
        Series4.LabelFormat = "$#,##0"
        Series4.Legend = "Legend1"
        Series4.Name = "Current Tower"
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int64
        Series5.ChartArea = "ChartArea1"
        Series5.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Series5.IsValueShownAsLabel = True
        Series5.LabelFormat = "$#,##0"
        Series5.Legend = "Legend2"
        Series5.Name = "Proposed Tower"
        Me.CostGraph.Series.Add(Series11)
        Me.CostGraph.Series.Add(Series12)
        Me.CostGraph.Series.Add(Series13)
        Me.CostGraph.Series.Add(Series3)
        Me.CostGraph.Series.Add(Series4)
        Me.CostGraph.Series.Add(Series5)
        Me.CostGraph.Size = New System.Drawing.Size(395, 537)
        Me.CostGraph.TabIndex = 15
        Me.CostGraph.Text = "Cost"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Cost ($)"
        Title2.Text = "Cost ($)"
        Me.CostGraph.Titles.Add(Title2)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(698, 547)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 59)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Return to Output"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frm_SavingsGraphicNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(807, 644)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CostGraph)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EnergyGraph)
        Me.MaximizeBox = False
        Me.Name = "frm_SavingsGraphicNew"
        Me.Text = "Energy and Cost Savings"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.EnergyGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalCostSavings As System.Windows.Forms.TextBox
    Friend WithEvents TotalProposedCost As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TotalCurrentCost As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalEnergySavings As System.Windows.Forms.TextBox
    Friend WithEvents TotalProposedEnergy As System.Windows.Forms.TextBox
    Friend WithEvents CurrentEnergy As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TotalCurrentEnergy As System.Windows.Forms.TextBox
    Friend WithEvents EnergyGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CostGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
